''' <summary>
''' Holds one freight charge record with its amounts, dates, currency, linked NorraRix and user, and
''' moves it to and from a MySQL database through stored procedures and one built query. The add and
''' edit methods send the current object's property values as parameters, so the caller fills those
''' properties first. Edit, delete and the release methods identify the row by freightid. The read
''' methods build new Freight objects from each reader row through the long optional-parameter
''' constructor, nesting freightcurrency, NorraRix, Client, OceanMaster and shippingline objects.
''' List readers return an ArrayList and one reader returns a single object. Every database method
''' runs only when connect() returns True, binds its command to the shared _cn connection, shows any
''' exception in a message box instead of rethrowing it, and closes that connection in its Finally
''' block.
''' </summary>
<Serializable()> _
Public Class Freight

    ''' <summary>
    ''' The loaders fill this and the other customer, line and principal figures from query columns,
    ''' but addfreight and editfreight do not send them as parameters. Changing them on an object
    ''' therefore does not change the stored row through this class.
    ''' </summary>
    Public Property ActualFreightCommission() As Decimal
        Get
            Return _actualFreightCommission
        End Get
        Set(ByVal value As Decimal)
            _actualFreightCommission = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from the customerAmtDue column by the single bill-of-lading loader, the two pending
    ''' lists and the period and parameter lists. Every other loader leaves it at 0.
    ''' </summary>
    Public Property CustomerAmtDue() As Decimal
        Get
            Return _customerAmtDue
        End Get
        Set(ByVal value As Decimal)
            _customerAmtDue = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from the customerTotalPaid column by the same loaders as CustomerAmtDue, and 0 on
    ''' objects from the other loaders.
    ''' </summary>
    Public Property CustomerTotalPaid() As Decimal
        Get
            Return _customerTotalPaid
        End Get
        Set(ByVal value As Decimal)
            _customerTotalPaid = value
        End Set
    End Property

    ''' <summary>
    ''' Read with CShort from the DocReleased column. Loaders that don't read that column leave it
    ''' at 0. A column value outside the Short range makes CShort throw, and the loader then shows
    ''' the message and returns Nothing.
    ''' </summary>
    Public Property DocReleased() As Short
        Get
            Return _DocReleased
        End Get
        Set(ByVal value As Short)
            _DocReleased = value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the LineFreightDue column, not from a column of the same name, so a rename on
    ''' either side must keep that pairing.
    ''' </summary>
    Public Property LinePrincipalFreightDue() As Decimal
        Get
            Return _linePrincipalFreightDue
        End Get
        Set(ByVal value As Decimal)
            _linePrincipalFreightDue = value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the LineFreightPaid column by the loaders that read line figures.
    ''' </summary>
    Public Property LinePrincipalTotalPaid() As Decimal
        Get
            Return _linePrincipalTotalPaid
        End Get
        Set(ByVal value As Decimal)
            _linePrincipalTotalPaid = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from the PrincipalAmt column. It is not sent by addfreight or editfreight.
    ''' </summary>
    Public Property PrincipalAmt() As Decimal
        Get
            Return _principalAmt
        End Get
        Set(ByVal value As Decimal)
            _principalAmt = value
        End Set
    End Property
    ''' <summary>
    ''' Only selectfreightbybilloflading fills this date, from the DateLinepaid column. On objects
    ''' from any other loader it holds Date.MinValue, which is what Nothing means for a Date.
    ''' </summary>
    Public Property DateLinepaid() As Date
        Get
            Return _dateLinepaid
        End Get
        Set(ByVal value As Date)
            _dateLinepaid = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only by selectfreightbybilloflading, from DateCustomerPaid. Elsewhere it keeps
    ''' Date.MinValue.
    ''' </summary>
    Public Property DateCustomerPaid() As Date
        Get
            Return _dateCustomerPaid
        End Get
        Set(ByVal value As Date)
            _dateCustomerPaid = value
        End Set
    End Property


    ''' <summary>
    ''' Filled only by selectfreightbybilloflading, from DatePrincipalPaid. Elsewhere it keeps
    ''' Date.MinValue.
    ''' </summary>
    Public Property DatePrincipalPaid() As Date
        Get
            Return _datePrincipalPaid
        End Get
        Set(ByVal value As Date)
            _datePrincipalPaid = value
        End Set
    End Property

    ''' <summary>
    ''' ReleaseFreight and CalcelReleaseFreight send this as pDateReleased, so it must be set before
    ''' calling either one. If it is left unset they send Date.MinValue. selectfreightbybilloflading
    ''' loads it from the DateReleased column.
    ''' </summary>
    Public Property ReleaseDate As Date
        Get
            Return _releaseDate
        End Get
        Set(value As Date)
            _releaseDate = value
        End Set
    End Property


    ''' <summary>
    ''' addfreight and editfreight read User.userid, so this must be set before either call. The two
    ''' release methods take a user id argument instead and ignore this property.
    ''' </summary>
    Public Property User As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' addfreight and editfreight send this as pFreightDate. The constructor default of Nothing
    ''' gives Date.MinValue, and that is the value sent if the caller never sets it.
    ''' </summary>
    Public Property FreightDate As Date
        Get
            Return _freightDate
        End Get
        Set(value As Date)
            _freightDate = value
        End Set
    End Property

    ''' <summary>
    ''' The row key that editfreight, deletefreight, ReleaseFreight and CalcelReleaseFreight send as
    ''' pfreightid. addfreight does not send it and reads nothing back, so after an insert this
    ''' object still holds whatever id it had, 0 by default.
    ''' </summary>
    Public Property freightid() As Integer
        Get
            Return _freightid
        End Get
        Set(ByVal Value As Integer)
            _freightid = Value
        End Set
    End Property

    Public Property FreightInstructions() As String
        Get
            ' Both the getter and the setter call ToUpper, so the text is stored and returned in
            ' upper case. For example, setting "fragile" reads back as "FRAGILE". ToUpper follows
            ' the current culture's casing rules.
            Return _freightInstructions.ToUpper
        End Get
        Set(ByVal value As String)
            ' The value must not be Nothing, because ToUpper is called on it. The constructor
            ' default of "" and the loaders' CStr conversions keep this true for objects built in
            ' this class.
            _freightInstructions = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' addfreight and editfreight read House.norrarixid, so this must be set before either call.
    ''' </summary>
    Public Property House() As NorraRix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As NorraRix)
            _norrarix = Value
        End Set
    End Property

    ''' <summary>
    ''' addfreight and editfreight read freightcurrencyid from this object, so it must be set before
    ''' either call. searchfreight fills it with a currency built from the id alone.
    ''' </summary>
    Public Property myfreightcurrency() As freightcurrency
        Get
            Return _freightcurrency
        End Get
        Set(ByVal Value As freightcurrency)
            _freightcurrency = Value
        End Set
    End Property

    ''' <summary>
    ''' The freight amount sent as pfreight. No code in this class computes convertedfreight from it
    ''' or from any other value.
    ''' </summary>
    Public Property freight() As Decimal
        Get
            Return _freight
        End Get
        Set(ByVal Value As Decimal)
            _freight = Value
        End Set
    End Property

    ''' <summary>
    ''' Loaded by searchfreight (a null becomes 0), selectfreightbybilloflading1 and
    ''' selectfreightList. No other loader reads it, and addfreight and editfreight do not send it.
    ''' </summary>
    Public Property convertedfreight() As Decimal
        Get
            Return _convertedfreight
        End Get
        Set(ByVal Value As Decimal)
            _convertedfreight = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pFreightCommission. searchfreight turns a null column into 0, while the other
    ''' loaders convert it directly.
    ''' </summary>
    Public Property FreightCommission() As Decimal
        Get
            Return _freightCommission
        End Get
        Set(ByVal Value As Decimal)
            _freightCommission = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pfreightDocumentCommission. Every loader reads it with CDec without a null check.
    ''' </summary>
    Public Property freightDocumentCommission() As Decimal
        Get
            Return _freightDocumentCommission
        End Get
        Set(ByVal Value As Decimal)
            _freightDocumentCommission = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pfreightpayment. The constructor default is "", so a new object sends an empty
    ''' string unless the caller sets it.
    ''' </summary>
    Public Property freightpayment() As String
        Get
            Return _freightpayment
        End Get
        Set(ByVal Value As String)
            _freightpayment = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pLineFreight by addfreight and editfreight, and read from the LineFreight column by
    ''' every loader except searchfreight.
    ''' </summary>
    Public Property LineFreight() As Decimal
        Get
            Return _LineFreight
        End Get
        Set(ByVal Value As Decimal)
            _LineFreight = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, and only the constructor can set it. None of the loaders here pass pfreightstamp,
    ''' so loaded objects hold Date.MinValue.
    ''' </summary>
    Public ReadOnly Property freightstamp() As Date
        Get
            Return _freightstamp
        End Get
    End Property

    ''' <summary>
    ''' Loaded from PrincipalTotalPaid. selectfreightbyMasterId turns a null into 0, while the other
    ''' loaders convert it directly. It is not sent by addfreight or editfreight.
    ''' </summary>
    Public Property PrincipalTotalPaid() As Decimal
        Get
            Return _principalTotalPaid
        End Get
        Set(ByVal value As Decimal)
            _principalTotalPaid = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from PrincipalFreightDue under the same null rules as PrincipalTotalPaid.
    ''' </summary>
    Public Property PrincipalFreightDue() As Decimal
        Get
            Return _principalFreightDue
        End Get
        Set(ByVal value As Decimal)
            _principalFreightDue = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only and set only through the constructor. No loader here passes ptotalInvoiceRaised,
    ''' so loaded objects hold 0.
    ''' </summary>
    Public ReadOnly Property totalInvoiceRaised() As Decimal
        Get
            Return _totalInvoiceRaised
        End Get
    End Property

    ''' <summary>
    ''' Read-only and set only through the constructor. No loader here passes pnoOfInvoicesRaised,
    ''' so loaded objects hold 0.
    ''' </summary>
    Public ReadOnly Property noOfInvoicesRaised() As Integer
        Get
            Return _noOfInvoicesRaised
        End Get
    End Property
    ''' <summary>
    ''' Cash, Bank and Origin are auto-properties. Only selectfreightbybilloflading fills them, with
    ''' Origin taken from the constructor's pOrign argument.
    ''' </summary>
    Public Property Cash As Decimal
    Public Property Bank As Decimal
    Public Property Origin As Decimal

    ''' <summary>
    ''' Backing fields for the properties above. The reference-typed ones (currency, house, user)
    ''' stay Nothing until set, and the string ones get "" from the constructor defaults.
    ''' </summary>
    Private _freightid As Integer
    Private _freightcurrency As freightcurrency
    Private _norrarix As NorraRix
    Private _freight As Decimal
    Private _convertedfreight As Decimal
    Private _freightCommission As Decimal
    Private _freightDocumentCommission As Decimal
    Private _LineFreight As Decimal
    Private _linePrincipalTotalPaid As Decimal
    Private _linePrincipalFreightDue As Decimal
    Private _customerTotalPaid As Decimal
    Private _customerAmtDue As Decimal
    Private _actualFreightCommission As Decimal
    Private _DocReleased As Short
    Private _freightpayment As String
    Private _freightstamp As Date
    Private _principalAmt As Decimal
    Private _principalTotalPaid As Decimal
    Private _principalFreightDue As Decimal
    Private _noOfInvoicesRaised As Integer
    Private _totalInvoiceRaised As Decimal
    ''' <summary>
    ''' Always holds upper-case text, because the only writer is the FreightInstructions setter.
    ''' </summary>
    Private _freightInstructions As String
    Private _freightDate As Date
    Private _user As User
    Private _releaseDate As Date
    Private _datePrincipalPaid As Date
    Private _dateLinepaid As Date
    Private _dateCustomerPaid As Date

    ''' <summary>
    ''' Every argument is optional, so each loader passes only the columns it reads, by position or
    ''' by name. Anything not passed takes the default shown: 0 for numbers, "" for strings, Nothing
    ''' for objects, and Date.MinValue for dates given as Nothing.
    ''' </summary>
    Public Sub New(Optional ByVal pfreightid As Integer = 0, _
                   Optional ByVal pfreight As Decimal = 0.0, _
                   Optional ByVal pfreightcurrency As freightcurrency = Nothing, _
                   Optional ByVal pnorrarix As NorraRix = Nothing, _
                   Optional ByVal pconvertedfreight As Decimal = 0.0, _
                   Optional ByVal pFreightCommission As Decimal = 0.0, _
                   Optional ByVal pfreightDocumentCommission As Decimal = 0.0, _
                   Optional ByVal pfreightpayment As String = "", _
                   Optional ByVal pLineFreight As Decimal = 0.0, _
                   Optional ByVal pfreightstamp As Date = Nothing, _
                   Optional ByVal pPrincipalTotalPaid As Decimal = 0.0, _
                   Optional ByVal pPrincipalFreightDue As Decimal = 0.0, _
                   Optional ByVal ptotalInvoiceRaised As Decimal = 0.0, _
                   Optional ByVal pnoOfInvoicesRaised As Integer = 0, _
                   Optional ByVal pInstructions As String = "", _
                   Optional ByVal pFreightDate As Date = Nothing, _
                   Optional ByVal pUser As User = Nothing, _
                   Optional ByVal pLinePrincipalTotalPaid As Decimal = 0.0, _
                   Optional ByVal pLinePrincipalFreightDue As Decimal = 0.0, _
                   Optional ByVal pCustomerTotalPaid As Decimal = 0.0, _
                   Optional ByVal pCustomerAmtDue As Decimal = 0.0, _
                   Optional ByVal pActualFreightCommission As Decimal = 0.0, _
                   Optional ByVal pDocReleased As Short = 0, _
                   Optional ByVal pPrincipalAmt As Decimal = 0.0, _
                   Optional ByVal pReleaseDate As Date = Nothing, _
                   Optional ByVal pdateLinepaid As Date = Nothing, _
                   Optional ByVal pDateCustomerPaid As Date = Nothing, _
                   Optional ByVal pDatePrincipalPaid As Date = Nothing, _
                   Optional ByVal pCash As Decimal = 0D, _
                   Optional ByVal pBank As Decimal = 0D, _
           Optional ByVal pOrign As Decimal = 0D)

        ' Most values go through the public setters, which is how FreightInstructions gets
        ' upper-cased here. _freightid, _convertedfreight, _freightstamp, _totalInvoiceRaised and
        ' _noOfInvoicesRaised are written directly to their fields, and the last three have no
        ' setter.
        PrincipalAmt = pPrincipalAmt
        DocReleased = pDocReleased
        ActualFreightCommission = pActualFreightCommission
        CustomerAmtDue = pCustomerAmtDue
        CustomerTotalPaid = pCustomerTotalPaid
        LinePrincipalFreightDue = pLinePrincipalFreightDue
        LinePrincipalTotalPaid = pLinePrincipalTotalPaid
        _freightid = pfreightid
        freight = pfreight
        myfreightcurrency = pfreightcurrency
        House = pnorrarix
        _convertedfreight = pconvertedfreight
        freight = pfreight
        FreightCommission = pFreightCommission
        freightDocumentCommission = pfreightDocumentCommission
        LineFreight = pLineFreight
        freightpayment = pfreightpayment
        _freightstamp = pfreightstamp
        PrincipalTotalPaid = pPrincipalTotalPaid
        PrincipalFreightDue = pPrincipalFreightDue
        _totalInvoiceRaised = ptotalInvoiceRaised
        _noOfInvoicesRaised = pnoOfInvoicesRaised
        ' pInstructions must not be Nothing, because the setter calls ToUpper on it. Its default
        ' of "" keeps the call valid when no instructions are given.
        FreightInstructions = pInstructions
        FreightDate = pFreightDate
        User = pUser
        ReleaseDate = pReleaseDate
        DatePrincipalPaid = pDatePrincipalPaid
        DateCustomerPaid = pDateCustomerPaid
        DateLinepaid = pdateLinepaid
        Cash = pCash
        Bank = pBank
        Origin = pOrign
    End Sub

    ''' <summary>
    ''' Inserts a record through the addfreight stored procedure using the current property values.
    ''' It returns True once ExecuteNonQuery completes and False after any exception, once the
    ''' message has been shown. When connect() is not True it also yields False, because the
    ''' function ends without a Return and so returns the Boolean default.
    ''' </summary>
    Public Function addfreight() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myTextInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() = True Then
                With cmd
                    ' _cn is declared outside this class and shared by every method here, and each
                    ' method closes it again in its Finally block.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreight"
                    .Parameters.AddWithValue("pFreightCommission", FreightCommission)
                    ' Reading freightcurrencyid, norrarixid and userid throws
                    ' NullReferenceException if myfreightcurrency, House or User is Nothing. The
                    ' Catch then shows the message and the method returns False with nothing
                    ' inserted.
                    .Parameters.AddWithValue("pFreightCurrencyid", myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreight", freight)
                    .Parameters.AddWithValue("phouseID", House.norrarixid)
                    .Parameters.AddWithValue("pfreightDocumentCommission", freightDocumentCommission)
                    .Parameters.AddWithValue("pfreightpayment", freightpayment)
                    .Parameters.AddWithValue("pLineFreight", LineFreight)
                    .Parameters.AddWithValue("pFreightDate", FreightDate)
                    .Parameters.AddWithValue("pFreightInstructions", FreightInstructions)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    ' The affected-row count from ExecuteNonQuery is ignored, so True means only
                    ' that no exception was thrown.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user in a message box rather than passed to the caller, who
            ' sees only False.
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is still Nothing only when connect() did not return True. Otherwise
            ' the shared connection is closed whether the command succeeded or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Builds a free-text query against the freights table. Each space-separated word in sql is
    ''' tested with LIKE against three columns, and rows matching any word are returned. sql is
    ''' search text rather than SQL and must not be Nothing, since Trim is called on it. The method
    ''' returns Nothing when connect() fails or an error is shown.
    ''' </summary>
    Public Function searchfreight(ByVal sql As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' And1 starts empty, so nothing comes before the first word's group. After
                    ' each word it becomes ") or (", which closes that group and opens the next
                    ' one.
                    Dim And1 = "", or1 = "", Where1 = ""
                    Dim clm() As String = {"freight", "FreightCurrencyid", "FreightInstructions"}
                    ' pno numbers the parameters across all words, so the names are @p0, @p1 and
                    ' so on, one per word.
                    Dim pno As Integer = 0
                    ' The search text is split on spaces, and extra spaces are dropped. Only a
                    ' blank search text keeps one empty word. It becomes the pattern "%%", which
                    ' matches every non-null value in the three columns.
                    For Each str As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        Where1 &= And1
                        ' or1 is reset for each word, so every group starts without a leading " or
                        ' ".
                        or1 = ""
                        For Each clmn As String In clm
                            ' Only the column names and the generated parameter names are written
                            ' into the SQL text. The words themselves travel as parameter values.
                            Where1 &= or1 & clmn & " like @p" & pno
                            or1 = " or "
                        Next
                        ' One parameter per word is shared by all three column tests, with % on
                        ' both sides so the word can appear anywhere. For "ab" the value is
                        ' "%ab%". A % or _ in the search text is also read by LIKE as a wildcard.
                        .Parameters.AddWithValue("@p" & pno, "%" & str & "%")
                        pno += 1
                        And1 = ") or ("
                    Next

                    ' For the search text "ab cd" the final text is: select * from freights where
                    ' ((freight like @p0 or FreightCurrencyid like @p0 or FreightInstructions like
                    ' @p0) or (freight like @p1 or FreightCurrencyid like @p1 or
                    ' FreightInstructions like @p1)).
                    Where1 = "select * from freights where ((" & Where1 & "))"


                    ' Unlike every other method here, this one runs plain SQL text rather than a
                    ' stored procedure.
                    .CommandText = Where1
                    .CommandType = CommandType.Text
                    Dim alist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    While dr.Read

                        With dr
                            ' Only the first seven constructor arguments come from the row. The
                            ' currency and the house are built from their ids alone. Null
                            ' convertedfreight and FreightCommission become 0, but the other
                            ' columns are converted directly, so a null in one of them throws and
                            ' the method returns Nothing.
                            Dim hc As New Freight(CInt(dr("freightId")), CDec(dr("freight")), New freightcurrency(CInt(dr("FreightCurrencyid"))), New NorraRix(CInt(dr("houseID"))), CDec(IIf(dr("convertedfreight") Is DBNull.Value, 0, (dr("convertedfreight")))), CDec(IIf(dr("FreightCommission") Is DBNull.Value, 0, (dr("FreightCommission")))), CDec(dr("freightDocumentCommission")))
                            alist.Add(hc)
                        End With

                    End While
                    ' The reader is read to the end and closed before the list is returned. An
                    ' empty result gives an empty list, not Nothing.
                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() did not return True, because the Catch already returns
        ' Nothing itself.
        Return Nothing
    End Function


    ''' <summary>
    ''' Updates the row keyed by freightid through the editfreight procedure. It sends the same
    ''' values as addfreight plus pfreightid, so the same objects must be set first, and it returns
    ''' True or False under the same rules.
    ''' </summary>
    Public Function editfreight() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreight"
                    .Parameters.AddWithValue("pfreightid", freightid)
                    .Parameters.AddWithValue("pFreightCommission", FreightCommission)
                    .Parameters.AddWithValue("pFreightCurrencyid", myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreight", freight)
                    .Parameters.AddWithValue("phouseID", House.norrarixid)
                    .Parameters.AddWithValue("pfreightDocumentCommission", freightDocumentCommission)
                    .Parameters.AddWithValue("pfreightpayment", freightpayment)
                    .Parameters.AddWithValue("pLineFreight", LineFreight)
                    .Parameters.AddWithValue("pFreightDate", FreightDate)
                    .Parameters.AddWithValue("pFreightInstructions", FreightInstructions)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    ' As in addfreight, success means only that no exception was thrown. A
                    ' freightid that matches no row still returns True.
                    .ExecuteNonQuery()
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
    ''' Returns every row that selectfreightsbyBillofLading yields for the given bill of lading.
    ''' Each row becomes a Freight holding a currency and a NorraRix, with a Client and an
    ''' OceanMaster filled from the row, plus the commission, payment, principal and instruction
    ''' columns. Returns Nothing when connect() fails or an error is shown.
    ''' </summary>
    Public Function selectfreightbybilloflading1(ByVal billoflading As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightsbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", billoflading)
                    Dim alist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    While dr.Read
                        With dr
                            ' The NorraRix, Client and OceanMaster arguments that are not taken
                            ' from the row are fixed placeholder values, passed by position. Any
                            ' change must match those constructors' parameter order. A DBNull in
                            ' any column read here makes its CInt, CDec, CStr or CDate conversion
                            ' throw, so the caller gets Nothing rather than a partial list.
                            alist.Add(New Freight(CInt(dr("freightid")), CDec(dr("freight")), _
                                                  New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal), _
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""), _
                                                  New NorraRix(CInt(dr("norrarixid")), New Client(CInt(dr("ClientID")), CStr(dr("ClientName")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", _
                                                  New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("BookingNumber")), Date.MinValue, Nothing, Nothing, Nothing, Nothing, CDec(dr("grossweight")), 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                                  pconvertedfreight:=CDec(dr("convertedfreight")), pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")), _
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")), pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), _
                                                  pInstructions:=CStr(dr("FreightInstructions"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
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
    ''' Runs the same procedure but returns only the first row as one Freight, with more columns
    ''' than the list variant: freight date, line, customer and principal figures, release and
    ''' payment dates, and Cash, Bank and Origin. It does not read convertedfreight, which therefore
    ''' stays 0. Returns Nothing when no row comes back, when connect() fails, or when an error is
    ''' shown.
    ''' </summary>
    Public Function selectfreightbybilloflading(ByVal hsbl As String) As Freight
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightsbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsbl)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    While dr.Read
                        With dr
                            ' Column names differ from property names for several values:
                            ' LineFreightPaid feeds LinePrincipalTotalPaid, LineFreightDue feeds
                            ' LinePrincipalFreightDue, and DateReleased feeds ReleaseDate. The
                            ' dates are read with CDate, so a null date column makes the whole
                            ' call return Nothing.
                            Dim f As New Freight(CInt(dr("freightid")), CDec(dr("freight")), _
                                                 New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""), _
                                                 New NorraRix(CInt(dr("norrarixid")), New Client(CInt(dr("ClientID")), CStr(dr("ClientName")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", _
                                                 New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("BookingNumber")), Date.MinValue, Nothing, Nothing, Nothing, Nothing, CDec(dr("grossweight")), 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(dr("masterstamp")), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _
                                                 "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                                 pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")), _
                                                 pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")), pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), _
                                                 pInstructions:=CStr(dr("FreightInstructions")), pFreightDate:=CDate(dr("FreightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("CustomerTotalPaid")), pCustomerAmtDue:=CDec(dr("CustomerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt")), pReleaseDate:=CDate(dr("DateReleased")), pdateLinepaid:=CDate(dr("DateLinepaid")), pDateCustomerPaid:=CDate(dr("DateCustomerPaid")), pDatePrincipalPaid:=CDate(dr("DatePrincipalPaid")), pCash:=CDec(dr("Cash")), pBank:=CDec(dr("Bank")), pOrign:=CDec(dr("Origin")))
                            ' Returning inside the loop ends the method after the first row, so
                            ' any later rows for the same bill of lading are not read.
                            Return f
                        End With
                    End While
                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        ' Reached when the reader had no rows or connect() did not return True.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists rows from selectfreightbyInterval, with adate1 sent as pdate1 and adate2 as pdate2.
    ''' The Catch does not return, so after an error control falls through to the final Return
    ''' Nothing.
    ''' </summary>
    Public Function selectfreightList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            ' The NorraRix here has no Client and a shorter OceanMaster built from
                            ' eta, voyage and billoflading, and billoflading is also passed to
                            ' NorraRix itself. Only the amounts up to LineFreight are read, so the
                            ' principal, customer and date figures keep their constructor
                            ' defaults.
                            alist.Add(New Freight(CInt(dr("freightid")), CDec(dr("freight")), _
                                                  New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal), _
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""), _
                                                  New NorraRix(CInt(dr("norrarixid")), Nothing, "", New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading"))), CStr(dr("billoflading")), 0D, 0D, "", "", Nothing, Date.MinValue, CBool(dr("grossweight")), False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                                  pconvertedfreight:=CDec(dr("convertedfreight")), pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")), _
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            ' After the message is shown, control leaves through the Finally and reaches Return
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows from selectPendingPrincipalFreight, which takes no parameters. Each Freight
    ''' carries freightDate and the principal, line, customer, commission and release figures, and
    ''' its NorraRix has no Client.
    ''' </summary>
    Public Function selectPendingPrincipalFreight() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingPrincipalFreight"
                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            ' The shippingline passed into OceanMaster is built from constant
                            ' values only, and nothing from the row goes into it. The OceanMaster
                            ' also gets 0 for gross weight rather than a column value.
                            alist.Add(New Freight(CInt(dr("freightid")), CDec(dr("freight")), New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  New NorraRix(CInt(dr("norrarixid")), Nothing, "", New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("bookingNumber")), Date.MinValue, Nothing, Nothing, New shippingline(0, "shippinglinename", "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), pFreightDate:=CDate(dr("freightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("customerTotalPaid")), pCustomerAmtDue:=CDec(dr("customerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows from selectPendingLineFreight, which takes no parameters, and builds each
    ''' Freight exactly as selectPendingPrincipalFreight does.
    ''' </summary>
    Public Function selectPendingLineFreight() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingLineFreight"
                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            ' The same row mapping as in selectPendingPrincipalFreight, so both
                            ' pending lists give Freight objects of the same shape and need the
                            ' same columns.
                            alist.Add(New Freight(CInt(dr("freightid")), CDec(dr("freight")), New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  New NorraRix(CInt(dr("norrarixid")), Nothing, "", New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("bookingNumber")), Date.MinValue, Nothing, Nothing, New shippingline(0, "shippinglinename", "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), pFreightDate:=CDate(dr("freightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("customerTotalPaid")), pCustomerAmtDue:=CDec(dr("customerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the rows from selectFreightByPeriod between dtFrm and dtTo. Its row mapping is the
    ''' fullest of the list methods and is shared with selectFreightByPeriodPrincipal and
    ''' selectFreightByParameter: it fills a Client with clientNumber and an OceanMaster with
    ''' ContainerNumber, masterstamp, JobNumber and BoxFileNo.
    ''' </summary>
    Public Function selectFreightByPeriod(ByVal dtFrm As Date, ByVal dtTo As Date) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightByPeriod"
                    .Parameters.AddWithValue("pDateFrom", dtFrm)
                    .Parameters.AddWithValue("pDateTo", dtTo)

                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            ' The Freight arguments are passed by name, so their order here does
                            ' not matter. The nested freightcurrency, NorraRix, Client,
                            ' OceanMaster and shippingline constructors are still positional.
                            alist.Add(New Freight(pfreightid:=CInt(dr("freightid")), pfreight:=CDec(dr("freight")),
                                                  pfreightcurrency:=New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  pnorrarix:=New NorraRix(CInt(dr("norrarixid")), New Client(CInt(dr("ClientID")), CStr(dr("ClientName")), "", "", "", "", "", "", "", CStr(dr("clientNumber")), 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "",
                                                  New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("bookingNumber")), Date.MinValue, Nothing, Nothing, New shippingline(0, "shippinglinename", "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(dr("ContainerNumber")), Nothing, CDate(dr("masterstamp")), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(dr("JobNumber")), "", CStr(dr("BoxFileNo")), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), pFreightDate:=CDate(dr("freightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("customerTotalPaid")), pCustomerAmtDue:=CDec(dr("customerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes the same date parameters and uses the same row mapping as selectFreightByPeriod, but
    ''' calls the selectFreightByPeriodPrincipal procedure.
    ''' </summary>
    Public Function selectFreightByPeriodPrincipal(ByVal dtFrm As Date, ByVal dtTo As Date) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightByPeriodPrincipal"
                    .Parameters.AddWithValue("pDateFrom", dtFrm)
                    .Parameters.AddWithValue("pDateTo", dtTo)

                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            alist.Add(New Freight(pfreightid:=CInt(dr("freightid")), pfreight:=CDec(dr("freight")),
                                                  pfreightcurrency:=New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  pnorrarix:=New NorraRix(CInt(dr("norrarixid")), New Client(CInt(dr("ClientID")), CStr(dr("ClientName")), "", "", "", "", "", "", "", CStr(dr("clientNumber")), 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "",
                                                  New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("bookingNumber")), Date.MinValue, Nothing, Nothing, New shippingline(0, "shippinglinename", "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(dr("ContainerNumber")), Nothing, CDate(dr("masterstamp")), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(dr("JobNumber")), "", CStr(dr("BoxFileNo")), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), pFreightDate:=CDate(dr("freightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("customerTotalPaid")), pCustomerAmtDue:=CDec(dr("customerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends one string as pVar to selectFreightByParameter and builds each row exactly as
    ''' selectFreightByPeriod does. Returns Nothing when connect() fails or an error is shown.
    ''' </summary>
    Public Function selectFreightByParameter(ByVal [var] As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightByParameter"
                    .Parameters.AddWithValue("pVar", [var])

                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            alist.Add(New Freight(pfreightid:=CInt(dr("freightid")), pfreight:=CDec(dr("freight")),
                                                  pfreightcurrency:=New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                        CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  pnorrarix:=New NorraRix(CInt(dr("norrarixid")), New Client(CInt(dr("ClientID")), CStr(dr("ClientName")), "", "", "", "", "", "", "", CStr(dr("clientNumber")), 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "",
                                                  New OceanMaster(0, CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), CStr(dr("bookingNumber")), Date.MinValue, Nothing, Nothing, New shippingline(0, "shippinglinename", "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(dr("ContainerNumber")), Nothing, CDate(dr("masterstamp")), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(dr("JobNumber")), "", CStr(dr("BoxFileNo")), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(dr("PrincipalTotalPaid")), pPrincipalFreightDue:=CDec(dr("PrincipalFreightDue")), pFreightDate:=CDate(dr("freightDate")), pLinePrincipalTotalPaid:=CDec(dr("LineFreightPaid")), pLinePrincipalFreightDue:=CDec(dr("LineFreightDue")), pCustomerTotalPaid:=CDec(dr("customerTotalPaid")), pCustomerAmtDue:=CDec(dr("customerAmtDue")), pActualFreightCommission:=CDec(dr("ActualFreightCommission")), pDocReleased:=CShort(dr("DocReleased")), pPrincipalAmt:=CDec(dr("PrincipalAmt"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the freights for the given master id. It is the only list that sets the OceanMaster
    ''' id, from the OceanmasterID column, and the only one that reads freightInstructions among the
    ''' master-linked data.
    ''' </summary>
    Public Function selectfreightbyMasterId(ByVal masterid As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightbyMasterId"
                    .Parameters.AddWithValue("pmasterid", masterid)

                    dr = .ExecuteReader
                    Dim alist As New ArrayList
                    While dr.Read
                        With dr
                            ' IIf evaluates both branches, which is harmless here because both
                            ' only return a value. A null principal column gives 0.0, which CDec
                            ' turns into 0. Other columns, freightInstructions among them, are
                            ' converted without a null check, so a null there makes the method
                            ' return Nothing.
                            alist.Add(New Freight(CInt(dr("freightid")), CDec(dr("freight")),
                                                  New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CType(dr("exchangerate"), Decimal),
                                                    CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")), "", ""),
                                                  New NorraRix(CInt(dr("norrarixid")), Nothing, "", New OceanMaster(CInt(dr("OceanmasterID")), CDate(dr("eta")), CStr(dr("voyage")), 0, CStr(dr("billoflading")), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                  pFreightCommission:=CDec(dr("FreightCommission")), pfreightDocumentCommission:=CDec(dr("freightDocumentCommission")),
                                                  pfreightpayment:=CStr(dr("freightpayment")), pLineFreight:=CDec(dr("LineFreight")),
                                                  pPrincipalTotalPaid:=CDec(IIf(dr("PrincipalTotalPaid") Is DBNull.Value, 0.0, (dr("PrincipalTotalPaid")))), pPrincipalFreightDue:=CDec(IIf(dr("PrincipalFreightDue") Is DBNull.Value, 0.0, (dr("PrincipalFreightDue")))), pInstructions:=CStr(dr("freightInstructions"))))
                        End With
                    End While

                    dr.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
            ' As in the other list methods, control then reaches Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes the row whose id is freightid through the deletefreight procedure. It returns 1
    ''' after the procedure runs and 0 after an error is shown. It also returns 0 when connect() is
    ''' not True, because the function ends without a Return and yields the Integer default.
    ''' </summary>
    Public Function deletefreight() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreight"
                    .Parameters.AddWithValue("pfreightid", freightid)
                    ' The 1 reports only that no exception occurred; the number of deleted rows is
                    ' not checked.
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
    ''' Returns the count in the pending column of selectNoPendingFreight. It returns 0 when there
    ''' are no rows, when connect() fails, or after an error is shown.
    ''' </summary>
    Public Function PendingFreight() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Dim pending As Integer
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNoPendingFreight"
                    dr = .ExecuteReader
                    pending = 0
                    While dr.Read
                        ' Each row overwrites pending, so if the procedure returns several rows
                        ' the last one's value is the one returned.
                        pending = CInt(dr("pending"))
                    End While
                    Return pending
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
    ''' Marks the record freightid as released through the ReleaseFreight procedure, sending
    ''' ReleaseDate and the uID argument rather than User.userid. It returns 1 on completion and 0
    ''' on error or when connect() is not True.
    ''' </summary>
    Public Function ReleaseFreight(ByVal uID As Integer) As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReleaseFreight"
                    .Parameters.AddWithValue("pfreightid", freightid)
                    ' ReleaseDate must be set before the call; if it is left unset, Date.MinValue
                    ' is sent.
                    .Parameters.AddWithValue("pDateReleased", ReleaseDate)
                    .Parameters.AddWithValue("pUserID", uID)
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
    ''' Sends the same three values as ReleaseFreight to the CancelReleaseFreight procedure,
    ''' including ReleaseDate as it stands at call time. It returns 1 or 0 under the same rules as
    ''' ReleaseFreight.
    ''' </summary>
    Public Function CalcelReleaseFreight(ByVal uID As Integer) As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CancelReleaseFreight"
                    .Parameters.AddWithValue("pfreightid", freightid)
                    .Parameters.AddWithValue("pDateReleased", ReleaseDate)
                    .Parameters.AddWithValue("pUserID", uID)

                    ' As in the other write methods, the result depends only on whether
                    ' ExecuteNonQuery threw, not on how many rows it changed.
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

End Class
