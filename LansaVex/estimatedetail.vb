' Holds one line of an estimate and moves such lines to and from a MySQL database. A line is a
' charge with its amount, tax, levy, quantity, description and tax table, linked to its parent
' estimate. The add, edit and delete methods read the object's own properties, so callers must
' fill mycharge, estimate and the amounts before calling them. The readers run a stored procedure
' or a built query and turn each row into a new estimatedetail or estimate, collected in an
' ArrayList. Every database method calls connect() first, goes on only when it returns True, uses
' the shared _cn connection, and closes that connection in its Finally block. Errors are shown in
' a message box and reported as False, 0 or Nothing, so callers must check the result rather than
' wait for an exception.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marked Serializable so whole instances can be serialized, but the objects it links to (charge,
''' estimate, tax table) must be serializable too for that to succeed.
''' </summary>
<Serializable()> Public Class estimatedetail
    ' estimate part
    Private _estimatedetailid As Integer
    ''' <summary>
    ''' chargeamount, chargetax and ChargeLevy are sent by the add and edit methods; _totalCharge is
    ''' set only through the constructor or its property and is never sent by any writer here.
    ''' </summary>
    Private _chargeamount, _chargetax, _chargeLevy, _totalCharge As Decimal
    ''' <summary>
    ''' Parent estimate; the writers, selectestimatedetail() and deleteEstimatedetailsCurrency all
    ''' read its estimateid, so it must be set before they run, or the NullReferenceException is
    ''' caught and shown.
    ''' </summary>
    Private _estimate As estimate
    '========Charge information==============
    Private _charge As charge
    ''' <summary>
    ''' Defaults to 1 in the constructor; only the two currency readers fill it from a row.
    ''' </summary>
    Public Property Qty As Decimal
    ''' <summary>
    ''' Key of the stored line: edit and delete use it to pick the row, and the currency add sends
    ''' it as pEstimateDetailID.
    ''' </summary>
    Public Property estimatedetailid() As Integer
        Get
            Return _estimatedetailid
        End Get
        Set(ByVal Value As Integer)
            _estimatedetailid = Value
        End Set
    End Property
    ''' <summary>
    ''' The charge this line bills; the writers read its chargeid, type and taxTable.taxTableID, so
    ''' a charge without a taxTable makes them fail into the Catch.
    ''' </summary>
    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal Value As charge)
            _charge = Value
        End Set
    End Property

    Public Property chargeamount() As Decimal
        Get
            Return _chargeamount
        End Get
        Set(ByVal Value As Decimal)
            _chargeamount = Value
        End Set
    End Property

    Public Property chargetax() As Decimal
        Get
            Return _chargetax
        End Get
        Set(ByVal Value As Decimal)
            _chargetax = Value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so it is an Object property; a value set here is converted to
    ''' Decimal when stored in _totalCharge, and reads return that Decimal boxed.
    ''' </summary>
    Public Property totalCharge()
        Get
            Return _totalCharge
        End Get
        Set(ByVal Value)
            _totalCharge = Value

        End Set
    End Property
    Public Property estimate() As estimate
        Get
            Return _estimate
        End Get
        Set(ByVal Value As estimate)
            _estimate = Value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pDetailDescription and read back from the EstimateDetailDescription column; the
    ''' constructor defaults it to an empty string.
    ''' </summary>
    Public Property ChargeDescription As String

    ''' <summary>
    ''' Sent as pchargeLevy by every add and edit call, and read back from the chargeLevy column by
    ''' the detail readers.
    ''' </summary>
    Public Property ChargeLevy As Decimal
        Get
            Return _chargeLevy
        End Get
        Set(value As Decimal)
            _chargeLevy = value
        End Set
    End Property
    ''' <summary>
    ''' Neither levy percentage is set by the constructor or by any method here, so both stay 0
    ''' unless a caller assigns them.
    ''' </summary>
    Private _LevyPercent As Decimal
    Private _LevyPercentTotal As Decimal
    Public Property LevyPercent As Decimal
        Get
            Return _LevyPercent
        End Get
        Set(value As Decimal)
            _LevyPercent = value
        End Set
    End Property
    Public Property LevyPercentTotal As Decimal
        Get
            Return _LevyPercentTotal
        End Get
        Set(value As Decimal)
            _LevyPercentTotal = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by the currency readers; the writers never send it and use mycharge.taxTable
    ''' instead.
    ''' </summary>
    Private _TaxTable As taxtable
    Public Property TaxTable As taxtable
        Get
            Return _TaxTable
        End Get
        Set(value As taxtable)
            _TaxTable = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New estimatedetail() gives ids and amounts of 0, Qty 1, an
    ''' empty description and Nothing for the estimate, charge and tax table; readers rely on this
    ''' to fill only the columns they have, as in New estimatedetail(0, 0, 0, 0).
    ''' </summary>
    Public Sub New(Optional pestimatedetailid As Integer = 0, Optional pchargeamount As Decimal = 0,
                   Optional pchargetax As Decimal = 0, Optional ptotalCharge As Decimal = 0,
                   Optional pestimate As estimate = Nothing, Optional pcharge As charge = Nothing, Optional pQty As Decimal = 1, ' all the above were for the estimatedetails
                   Optional pDescription As String = "", Optional pChrgeLevy As Decimal = 0, Optional pTaxTable As taxtable = Nothing)
        _estimatedetailid = pestimatedetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax
        _totalCharge = ptotalCharge
        estimate = pestimate
        _charge = pcharge
        Me.Qty = pQty
        Me.ChargeDescription = pDescription
        Me.ChargeLevy = pChrgeLevy
        Me.TaxTable = pTaxTable

    End Sub
    ''' <summary>
    ''' Inserts the line through the addestimatedetail procedure; Qty, estimatedetailid and
    ''' totalCharge are not sent. Returns True after the call and False if any step throws. It also
    ''' returns False when connect() fails, because the function then ends without a Return and a
    ''' Boolean defaults to False.
    ''' </summary>
    Public Function addestimatedetail() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addestimatedetail"
                    ' These reads assume mycharge, mycharge.taxTable and estimate are all set; any
                    ' of them being Nothing throws inside the Try and ends in the message box with
                    ' False.
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", Me.mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.ChargeDescription)
                    .Parameters.AddWithValue("pchargeamount", Me.chargeamount)
                    .Parameters.AddWithValue("pchargeLevy", Me.ChargeLevy)
                    .Parameters.AddWithValue("pchargetax", Me.chargetax)
                    .Parameters.AddWithValue("pestimateid", estimate.estimateid)
                    .Parameters.AddWithValue("pTaxtableID", Me.mycharge.taxTable.taxTableID)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after the Return paths as well as after errors, so the shared
            ' connection is closed whichever way the method leaves.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()

    End Function
    ''' <summary>
    ''' Currency variant calling addEstimateDetailCurrency. On top of the basic fields it sends the
    ''' charge's rate, hs as phouseid, the Qty argument and this line's estimatedetailid. The Qty
    ''' parameter hides the Qty property inside this method, so pQty carries the caller's value: a
    ''' line with Qty 1 called with Qty 3 sends 3.
    ''' </summary>
    Public Function addestimatedetail(Qty As Decimal, hs As Integer) As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addEstimateDetailCurrency"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", Me.mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.ChargeDescription)
                    .Parameters.AddWithValue("pchargeamount", Me.chargeamount)
                    .Parameters.AddWithValue("pchargeLevy", Me.ChargeLevy)
                    .Parameters.AddWithValue("pchargetax", Me.chargetax)
                    .Parameters.AddWithValue("pestimateid", estimate.estimateid)
                    .Parameters.AddWithValue("pChargeRate", Me.mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    ' A line built with the default constructor sends 0 here.
                    .Parameters.AddWithValue("pEstimateDetailID", estimatedetailid)
                    .ExecuteNonQuery()

                End With
                cmd.Dispose()
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function


    ''' <summary>
    ''' Updates the stored line chosen by estimatedetailid through editestimatedetail. It sends the
    ''' charge id and type, the amounts, the levy, the parent estimate id and the description. No
    ''' tax table or quantity is sent, so this method cannot change them. Return values follow the
    ''' same rules as addestimatedetail().
    ''' </summary>
    Public Function editestimatedetail() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editestimatedetail"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", Me.mycharge.type)
                    .Parameters.AddWithValue("pestimatedetailid", estimatedetailid)
                    .Parameters.AddWithValue("pchargeamount", Me.chargeamount)
                    .Parameters.AddWithValue("pchargetax", Me.chargetax)
                    .Parameters.AddWithValue("pchargeLevy", Me.ChargeLevy)
                    .Parameters.AddWithValue("pestimateid", estimate.estimateid)
                    .Parameters.AddWithValue("pDetailDescription", ChargeDescription)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()


    End Function
    ''' <summary>
    ''' Free-text search over the estimates table: splits the text into words, binds each as a
    ''' %word% LIKE pattern, and returns an ArrayList of estimate objects, or Nothing after an
    ''' error.
    ''' </summary>
    Public Function searchestimate(sql As String) As ArrayList ' search for estimate
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' sep1 is empty before the first word and ") or (" afterwards, and sep2 is
                    ' reset for each word, so separators appear only between word groups and
                    ' between fields, never in front of the first one.
                    Dim sep1 As String = ""
                    Dim sep2 As String = ""
                    Dim query As String = ""
                    Dim fields() = {"estimatechargedescription", "estimatenorrarix.norrarixid", "estimatefax"}
                    ' Extra spaces are dropped, so only a blank search gives an empty word, and
                    ' its pattern "%%" matches any non-null value in the three fields.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    For Each aword As String In words
                        query += sep1
                        sep2 = ""
                        For Each afield As String In fields
                            query += sep2
                            query = query & afield & " like @word" & wordIndex
                            sep2 = " or "
                        Next
                        ' One parameter per word, named by its index, serves all three field tests
                        ' in that word's group; the words reach the server only as parameter
                        ' values, and the SQL text holds just field names and placeholders.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & aword & "%")
                        wordIndex += 1
                        sep1 = ") or ("
                    Next
                    ' For the text "abc 12" this builds: select * from estimates where
                    ' ((estimatechargedescription like @word0 or estimatenorrarix.norrarixid
                    ' like @word0 or estimatefax like @word0) or (the same three fields like
                    ' @word1)). A row matches if any field contains any of the words.
                    query = "select * from estimates where ((" & query & "))"
                    .CommandText = query

                    .CommandType = CommandType.Text


                    Dim myArr As New ArrayList()
                    'create  andinstance of estimate class
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    ' A row with a null description or amount throws in CStr or CDec; the Catch
                    ' then drops the list built so far and returns Nothing.
                    While rdr.Read
                        ' A null client id or tax becomes 0 instead of DBNull.
                        Dim anestimate As New estimate( _
                            CInt(rdr("estimatedetailid")),
                            CDec(rdr("estimateamount")),
                            New norrarix(rdr("estimatenorrarix.norrarixid")),
                            New client(IIf(rdr("estimateclientid") Is DBNull.Value, 0, rdr("estimateclientid"))), , ,
                            CStr(rdr("estimatechargedescription")),
                             IIf(rdr("estimatetax") Is DBNull.Value, 0, rdr("estimatetax")))
                        myArr.Add(anestimate)
                    End While
                    rdr.Close()
                    Return myArr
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


    ' estimate details for a specific house and client and estimate
    Public Function selectestimatedetail() As ArrayList
        ' Loads the lines of the parent estimate through selectestimatedetails, keyed by
        ' estimate.estimateid. Each row gets a fresh estimate holding only its id, plus a charge
        ' with id, name, type, taxable flag and tax table.
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimatedetails"
                    .Parameters.AddWithValue("pestimateid", estimate.estimateid)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        ' Qty is fixed at 1 and the line's own TaxTable is left Nothing; only the
                        ' currency readers fill those. A null in any converted column throws, and
                        ' the method returns Nothing instead of a partial list.
                        Dim anestimatedetail As New estimatedetail(CInt(rdr("estimatedetailid")),
                                      CDec(rdr("chargeamount")),
                                      CDec(rdr("chargetax")),
                                      CDec(rdr("totalcharge")),
                                                   New estimate(CInt(rdr("estimateid"))), ' estimate
                                                   New charge(CInt(rdr("chargeid")), CStr(rdr("chargename")), CStr(rdr("chargetype")), CShort(rdr("taxable")), , , , New taxtable(CInt(rdr("TaxtableID"))), , , , , ""), ' charge
                                                                        1,
                                                               CStr(rdr("EstimateDetailDescription")), CDec(rdr("chargeLevy")))


                        myArr.Add(anestimatedetail)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Same row mapping as selectestimatedetail(), but the rows come from selectestimateInvoice,
    ''' filtered by client and house ids instead of by one estimate.
    ''' </summary>
    Public Function selectestimatedetail(vclientid As Integer, vhouseid As Integer, curId As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimateInvoice"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimatedetail As New estimatedetail(CInt(rdr("estimatedetailid")),
                                      CDec(rdr("chargeamount")),
                                      CDec(rdr("chargetax")),
                                      CDec(rdr("totalcharge")),
                                                   New estimate(CInt(rdr("estimateid"))), ' estimate
                                                   New charge(CInt(rdr("chargeid")), CStr(rdr("chargename")), CStr(rdr("chargetype")), CShort(rdr("taxable")), , , , New taxtable(CInt(rdr("TaxtableID"))), , , , , ""), ' charge
                                                1,
                                                CStr(rdr("EstimateDetailDescription")), CDec(rdr("chargeLevy")))


                        myArr.Add(anestimatedetail)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Currency reader by client and house. Besides the basic columns it fills the charge's rate,
    ''' currency (id, rate and symbol), account item and account. It also reads Qty from the row and
    ''' sets the line's own TaxTable.
    ''' </summary>
    Public Function selectestimatedetailCurrency(vclientid As Integer, vhouseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimateInvoiceCurrency"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimatedetail As New estimatedetail(CInt(rdr("estimatedetailid")),
                                      CDec(rdr("chargeamount")),
                                      CDec(rdr("chargetax")),
                                      CDec(rdr("totalcharge")),
                                                   New estimate(CInt(rdr("estimateid"))), ' estimate
                                                   New charge(CInt(rdr("chargeid")), CStr(rdr("chargename")), CStr(rdr("chargetype")), CShort(rdr("taxable")), CDec(rdr("Rate")), New freightcurrency(CInt(rdr("freightcurrencyid")), "", CDec(rdr("currencyrate")), CStr(rdr("currencysymbol"))), , New taxtable(CInt(rdr("TaxtableID"))), , New accountItem(CInt(rdr("accountItemID"))), New account(CInt(rdr("AccountID")))), ' charge
                                                                        CDec(rdr("Qty")),
                                                               CStr(rdr("EstimateDetailDescription")), CDec(rdr("chargeLevy")), New taxtable(CInt(rdr("TaxTableId"))))


                        myArr.Add(anestimatedetail)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Same mapping as the client-and-house currency reader, but keyed by one estimate id through
    ''' selectestimateInvoiceCurrencyByID; the estimate built for each row also carries its norrarix
    ''' and client ids.
    ''' </summary>
    Public Function selectestimatedetailCurrency(vEstimateid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimateInvoiceCurrencyByID"
                    .Parameters.AddWithValue("pEstimateID", vEstimateid)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimatedetail As New estimatedetail(CInt(rdr("estimatedetailid")),
                                      CDec(rdr("chargeamount")),
                                      CDec(rdr("chargetax")),
                                      CDec(rdr("totalcharge")),
                                                   New estimate(CInt(rdr("estimateid")), , New norrarix(CInt(rdr("norrarixid"))), New client(CInt(rdr("clientid")))), ' estimate
                                                   New charge(CInt(rdr("chargeid")), CStr(rdr("chargename")), CStr(rdr("chargetype")), CShort(rdr("taxable")), CDec(rdr("Rate")), New freightcurrency(CInt(rdr("freightcurrencyid")), "", CDec(rdr("currencyrate")), CStr(rdr("currencysymbol"))), , New taxtable(CInt(rdr("TaxtableID"))), , New accountItem(CInt(rdr("accountItemID"))), New account(CInt(rdr("AccountID")))), ' charge
                                                                        CDec(rdr("Qty")),
                                                               CStr(rdr("EstimateDetailDescription")), CDec(rdr("chargeLevy")), New taxtable(CInt(rdr("TaxTableId"))))


                        myArr.Add(anestimatedetail)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Runs selectpackageestimate with no parameters and turns each row into an estimate object;
    ''' returns them in an ArrayList, or Nothing on error.
    ''' </summary>
    Public Function selectpackageestimate() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageestimate"
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimate As New estimate(CInt(rdr("estimatedetailid")),
                                      CDec(rdr("chargedescription")),
                                      rdr("chargeamount"),
                                      rdr("norrarix.norrarixid"),
                                      rdr("clientid"),
                                       CDate(rdr("chargetax")),
                                             CStr(rdr("chargetype"))) ' estimate
                        myArr.Add(anestimate)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Lists estimates through selectestimate: sid is sent as pclientid, ohid as pnorrarixid and
    ''' invtype as pestimatetype. Each row becomes an estimate whose last argument is an empty
    ''' string.
    ''' </summary>
    Public Function selectestimate(sid As Integer, ohid As Integer, invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimate"
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pestimatetype", invtype)

                    Dim myArr As New ArrayList()
                    ''create  andinstance of estimate class
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    While rdr.Read
                        Dim anestimate As New estimate( _
                            CInt(rdr("estimatedetailid")),
                             CDec(rdr("chargeamount")),
                             New norrarix(CInt(rdr("norrarixid"))),
                            New client(CInt(rdr("clientid"))),
                            rdr("chargetax"),
                             CDate(rdr("totalamount")),
                             "")
                        myArr.Add(anestimate)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Returns a single estimatedetail whose chargeamount holds the clientexpenses value for
    ''' pmasterid; the other fields keep the constructor defaults.
    ''' </summary>
    Public Function selectclientexpensesestimate(pmasterid As Integer) As estimatedetail
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientexpensesestimate"
                    .Parameters.AddWithValue("pmasterid", pmasterid)

                    Dim myArr As New ArrayList()
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    ' rval starts as an all-zero line, so no rows gives chargeamount 0. Each row
                    ' overwrites rval and the last one wins: rows 50 then 70 return 70. A null
                    ' clientexpenses becomes 0 through the IIf.
                    Dim rval As New estimatedetail(0, 0, 0, 0)
                    While rdr.Read
                        Dim anestimate As New estimatedetail( _
                              0,
                              IIf(rdr("clientexpenses") Is DBNull.Value, 0, rdr("clientexpenses")))
                        rval = anestimate
                    End While
                    rdr.Close()
                    Return rval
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
    ''' Lists estimates between two dates via selectestimateListbyInterval. Each estimate has id and
    ''' amount 0 and carries only the norrarix (with its OceanMaster bill of lading, container
    ''' number and house bill of lading), the client id and name, and the date read from amountdue.
    ''' The Catch has no Return, so after an error control reaches the final Return Nothing.
    ''' </summary>
    Public Function selectestimateList(adate1 As Date, adate2 As Date) As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimateListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimate As New estimate(0, 0,
                                                   New norrarix(CInt(rdr("norrarixid")), , ,
                                                                      New OceanMaster(, , , , CStr(rdr("billoflading")), , , , , , , , , , , , , , , , , , CStr(rdr("containernumber"))),
                                                                      CStr(rdr("housebilloflading"))),
                                                   New client(CInt(rdr("clientid")), CStr(rdr("clientname"))), , CDate(rdr("amountdue")))


                        myArr.Add(anestimate)
                    End While
                    rdr.Close()
                    Return myArr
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
    ''' Deletes the stored line with this object's estimatedetailid. Returns 1 after the call and 0
    ''' on an error. It also returns 0 when connect() fails, because the Integer result then keeps
    ''' its default.
    ''' </summary>
    Public Function deleteestimatedetail() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteestimatedetail"
                    .Parameters.AddWithValue("pestimatedetailid", estimatedetailid)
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
    ''' Sends only the parent estimate's id to deleteEstimatedetailsCurrency, so estimate must be
    ''' set and this line's own id plays no part. Results follow deleteestimatedetail: 1, or 0 on
    ''' error or failed connect.
    ''' </summary>
    Public Function deleteEstimatedetailsCurrency() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteEstimatedetailsCurrency"
                    .Parameters.AddWithValue("pEstimateId", Me.estimate.estimateid)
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
    ''' Lists estimate headers between two dates via selectEstimatesbyInterval, wrapping each in an
    ''' estimatedetail whose amounts are 0 and Qty 1. The wrapper carries the full estimate: job,
    ''' bills of lading, container, client, user full name, date, notes and validity. Its charge
    ''' holds only the currency rate and symbol. After an error the Catch has no Return, so Nothing
    ''' is returned.
    ''' </summary>
    Public Function selectInvoiceListCurrency(adate1 As Date, adate2 As Date) As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEstimatesbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    rdr = .ExecuteReader
                    Dim myArr As New ArrayList()

                    '=========================================================================================================================================================

                    While rdr.Read

                        Dim anestimate As New estimatedetail(, , , ,
                                              New estimate(CInt(rdr("estimateid")), CDec(rdr("estimateamount")),
                                                           New norrarix(CInt(rdr("norrarixid")), , ,
                                                                          New OceanMaster(, , , , CStr(rdr("billoflading")), , , , , , , , , , , , , , CStr(rdr("containernumber")), , , , , , , , , , CStr(rdr("JobNumber")), CStr(rdr("jobType"))),
                                                                          CStr(rdr("housebilloflading")), , , , , , , , , , , , , , , , , CStr(rdr("JobDescription"))),
                                                           New client(CInt(rdr("clientid")), CStr(rdr("clientname"))),
                                                           New User(, CStr(rdr("FullName"))),
                                                           CDate(rdr("estimatedate")), CStr(rdr("estimatenotes")), , , , , , CDate(rdr("Validity"))),
                                              New charge(, , , , , New freightcurrency(, , CDec(rdr("currencyrate")), CStr(rdr("Currencysymbol")))))

                        myArr.Add(anestimate)
                    End While
                    rdr.Close()
                    Return myArr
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
End Class
