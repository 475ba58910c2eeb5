' Two serializable record classes map rows of a MySQL database: charge units of measure, and
' cheque numbers linked to an OceanMaster and a bill payment. Every method follows the same cycle.
' When connect() returns True, it points a command at the shared _cn connection, runs a stored
' procedure or built SQL, and closes that connection in Finally. Because the connection is closed
' after each call, every call depends on connect() to open it again. Errors are shown in a message
' box and reported through the return value: False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports MimeKit
Imports MailKit.Net.Smtp

''' <summary>
''' Holds one charge unit of measure. Its name always reads back in upper case, and its own command
''' object writes it to the database and reads it back.
''' </summary>
<Serializable()> Public Class chargeunitmeasure
    Private _chargeunitmeasureid As Integer
    Public Property chargeunitmeasureid() As Integer
        Get
            Return Me._chargeunitmeasureid
        End Get
        Set(ByVal value As Integer)
            Me._chargeunitmeasureid = value
        End Set
    End Property
    Private _chargeunitmeasurename As String
    Public Property chargeunitmeasurename() As String
        Get
            ' The constructor stores the name without upper-casing it, so the getter upper-cases
            ' it here. Because of that, names loaded from the database also read back in upper
            ' case.
            Return Me._chargeunitmeasurename.ToUpper()
        End Get
        Set(ByVal value As String)
            Me._chargeunitmeasurename = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' One command object serves every method of this instance. It is why each method sets
    ''' CommandType, CommandText and the parameters again, and clears the parameters before it adds
    ''' new ones. It is marked NonSerialized, so a copy made by deserialization does not carry it.
    ''' </summary>
    <NonSerialized()> Private _cm As New MySqlCommand
    Sub New(Optional ByVal pchargeunitmeasureid As Integer = 0,
                   Optional ByVal pchargeunitmeasurename As String = "")
        _chargeunitmeasureid = pchargeunitmeasureid
        _chargeunitmeasurename = pchargeunitmeasurename
    End Sub
    Function addchargeunitmeasure() As Boolean
        Dim enCulture As New CultureInfo("en-US", False)
        Dim enTextInfo As TextInfo = enCulture.TextInfo
        Try
            ' When connect() returns False, nothing runs and control falls through to the final
            ' Return False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchargeunitmeasure"
                    .Parameters.Clear()
                    ' The value passes through the upper-casing getter, so the procedure always
                    ' receives the name in upper case.
                    .Parameters.AddWithValue("pchargeunitmeasure", Me.chargeunitmeasurename)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after Return True as well, so the shared connection is closed on
            ' success, on error and when the connection fails.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Function searchchargeunitmeasure(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim field As String = ""
                    Dim r As String = ""
                    Dim myfield = ""
                    ' These are the columns each search word is matched against. Adding a name
                    ' here adds one more "or" clause per word without other changes.
                    Dim fields() = {"chargeunitmeasure"}
                    ' Doubled, leading or trailing spaces are dropped. An empty input keeps one empty
                    ' word whose pattern "%%" matches every non-null name, so every row is returned.
                    Dim words() As String = (If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)))
                    Dim n As Integer = 0
                    ' The command is reused between calls. Without this line, the @w parameters
                    ' from a previous search would still be attached when new ones with the same
                    ' names are added.
                    .Parameters.Clear()
                    ' Each word gets its own parameter, and the column tests for it are grouped.
                    ' For input "kg box" the SQL becomes select * from chargeunitmeasures where
                    ' ((chargeunitmeasure like @w0) or (chargeunitmeasure like @w1)), with @w0 =
                    ' "%kg%" and @w1 = "%box%". A row that matches any word is returned.
                    For Each word In words
                        myfield += field
                        r = ""
                        For Each f In fields
                            myfield += r
                            myfield += f
                            myfield += " like @w" & n
                            r = " or "
                        Next
                        ' The user's words only travel as parameter values. The SQL text itself is
                        ' built only from fixed column names and the parameter names.
                        .Parameters.AddWithValue("@w" & n, "%" & word & "%")
                        n += 1
                        field = ") or ("
                    Next
                    myfield = "select * from chargeunitmeasures where ((" + myfield + "))"

                    .CommandText = myfield
                    .CommandType = CommandType.Text
                    Dim thischargeunitmeasure As chargeunitmeasure
                    Dim mychargeunitmeasures As New ArrayList
                    Dim myread = .ExecuteReader
                    While myread.Read
                        ' The row values are converted to Integer and String through late binding.
                        ' A null name column cannot be converted, and the search then ends in the
                        ' Catch block.
                        thischargeunitmeasure = New chargeunitmeasure(myread("chargeunitmeasureid"),
                                                       myread("chargeunitmeasure"))

                        mychargeunitmeasures.Add(thischargeunitmeasure)
                    End While
                    myread.Close()
                    Return mychargeunitmeasures
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' The result is Nothing when connect() fails or any error occurs. The error message is
        ' shown for errors in this search, and callers must check for Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads every unit row with a plain text query. As in the search, the id and name columns fill
    ''' the constructor.
    ''' </summary>
    Function selectchargeunitmeasures() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from chargeunitmeasures"
                    Dim myreader As MySqlDataReader = .ExecuteReader
                    Dim thischargeunitmeasure As chargeunitmeasure
                    Dim mychargeunitmeasures As New ArrayList
                    While myreader.Read

                        thischargeunitmeasure = New chargeunitmeasure(myreader("chargeunitmeasureid"),
                                                       myreader("chargeunitmeasure"))

                        mychargeunitmeasures.Add(thischargeunitmeasure)
                    End While
                    myreader.Close()
                    Return mychargeunitmeasures
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' The result is Nothing on failure, after the error message is shown, so callers must
        ' check before iterating.
        Return Nothing
    End Function
    Function editchargeunitmeasure() As Boolean

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeunitmeasure"
                    .Parameters.Clear()
                    ' The id picks the row to update, so it must come from a loaded or searched
                    ' record. A default of 0 is sent as is.
                    .Parameters.AddWithValue("pchargeunitmeasureid", Me.chargeunitmeasureid)
                    .Parameters.AddWithValue("pchargeunitmeasure", Me.chargeunitmeasurename)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' The result is an Integer: 1 once the procedure runs, and 0 on error or when connect() fails.
    ''' How many rows were deleted does not change the result.
    ''' </summary>
    Function deletechargeunitmeasure() As Integer

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletechargeunitmeasure"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pchargeunitmeasureid", Me.chargeunitmeasureid)
                    Dim i = .ExecuteNonQuery()
                    Return 1
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return 0
    End Function

End Class

''' <summary>
''' Holds one cheque: its bank, number, amount, owning OceanMaster and bill payment id. Unlike the
''' unit class, each method creates and disposes its own local command, so no parameters carry over
''' between calls.
''' </summary>
<Serializable()> Public Class chequenumberpaybill
    Private _chequenumberid As Integer
    Public Property chequenumberid() As Integer
        Get
            Return Me._chequenumberid
        End Get
        Set(ByVal value As Integer)
            Me._chequenumberid = value
        End Set
    End Property
    Private _Bank As String
    Public Property Bank() As String
        Get
            Return _Bank
        End Get
        Set(ByVal value As String)
            _Bank = value
        End Set
    End Property
    Private _Number As String
    Public Property Number() As String
        Get
            Return _Number
        End Get
        Set(ByVal value As String)
            _Number = value
        End Set
    End Property
    ''' <summary>
    ''' add and edit read oceanmasterid from this object, so it must be set first. If it is Nothing,
    ''' the call fails, the message is shown and False is returned.
    ''' </summary>
    Private _oceanmaster As OceanMaster
    Public Property myoceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property
    Private _amount As Decimal
    Public Property chequeamount() As Decimal
        Get
            Return Me._amount
        End Get
        Set(ByVal value As Decimal)
            Me._amount = value
        End Set
    End Property
    Private _billpaymentid As Integer
    Public Property billpaymentid() As Integer
        Get
            Return Me._billpaymentid
        End Get
        Set(ByVal value As Integer)
            Me._billpaymentid = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. The search and select methods pass only the id, number, bank and
    ''' OceanMaster, so billpaymentid and chequeamount stay 0 on loaded records.
    ''' </summary>
    Sub New(Optional ByVal pchequenumberid As Integer = 0,
            Optional ByVal pNumber As String = "",
            Optional ByVal pBank As String = "",
            Optional ByVal poceanmaster As OceanMaster = Nothing,
                   Optional ByVal pbillpaymentid As Integer = 0,
                   Optional ByVal pchequeamount As Decimal = 0D)

        _chequenumberid = pchequenumberid
        _Number = pNumber
        _Bank = pBank
        _oceanmaster = poceanmaster
        _billpaymentid = pbillpaymentid
        _amount = pchequeamount
    End Sub
    Function addchequenumber() As Boolean
        Dim enCulture As New CultureInfo("en-US", False)
        Dim enTextInfo As TextInfo = enCulture.TextInfo
        ' A new command on each call needs no Parameters.Clear(). The Finally block closes its
        ' connection and disposes it.
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchequenumberpaybill"
                    .Parameters.AddWithValue("pNumber", Me.Number)
                    ' The bank name is sent in upper case on insert. The Bank property itself
                    ' keeps whatever value was assigned.
                    .Parameters.AddWithValue("pBank", Me.Bank.ToUpper())
                    .Parameters.AddWithValue("pOceanmasterid", Me.myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pbillpaymentid", Me.billpaymentid)
                    .Parameters.AddWithValue("pchequeamount", Me.chequeamount)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    Function searchchequenumber(ByVal sql As String) As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim field As String = ""
                    Dim r As String = ""
                    Dim myfield = ""
                    ' Both columns are tested for each word. For input "ABC 123" the condition
                    ' becomes ((Bank like @w0 or Number like @w0) or (Bank like @w1 or Number like
                    ' @w1)), with "%ABC%" and "%123%".
                    Dim fields() = {"Bank", "Number"}
                    ' The split works as in the unit search. Empty input yields a "%%" pattern that
                    ' matches every cheque with a non-null bank or number.
                    Dim words() As String = (If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)))
                    Dim n As Integer = 0
                    For Each word In words
                        myfield += field
                        r = ""
                        For Each f In fields
                            myfield += r
                            myfield += f
                            myfield += " like @w" & n
                            r = " or "
                        Next
                        .Parameters.AddWithValue("@w" & n, "%" & word & "%")
                        n += 1
                        field = ") or ("
                    Next
                    ' The join with oceanmasters keeps only cheques whose oceanmasterid has a
                    ' matching OceanMaster row. All columns of both tables come back, but only
                    ' four of them are read.
                    myfield = "select * from chequenumbers ch, oceanmasters oh where oh.oceanmasterid = ch.oceanmasterid and ((" + myfield + "))"

                    .CommandText = myfield
                    .CommandType = CommandType.Text
                    Dim mychequenumber As chequenumberpaybill
                    Dim mychequenumbers As New ArrayList
                    Dim myread = .ExecuteReader
                    While myread.Read
                        ' The OceanMaster is built from its id alone. Any other OceanMaster data
                        ' must be loaded separately if it is needed.
                        mychequenumber = New chequenumberpaybill(myread("chequenumberid"),
                                                       myread("Number"),
                                                       myread("Bank"),
                                                            New OceanMaster(myread("oceanmasterid")))
                        mychequenumbers.Add(mychequenumber)
                    End While
                    myread.Close()
                    Return mychequenumbers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    Function selectchequenumber() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The stored procedure decides which rows come back. The reader only needs the
                    ' chequenumberid, Number, Bank and oceanmasterid columns to build each record.
                    .CommandText = "selectchequenumberpaybill"
                    Dim myreader As MySqlDataReader = .ExecuteReader
                    Dim mychequenumber As chequenumberpaybill
                    Dim mychequenumbers As New ArrayList
                    While myreader.Read

                        mychequenumber = New chequenumberpaybill(myreader("chequenumberid"),
                                                       myreader("Number"),
                                                       myreader("Bank"),
                                                            New OceanMaster(myreader("oceanmasterid")))
                        mychequenumbers.Add(mychequenumber)
                    End While
                    myreader.Close()
                    Return mychequenumbers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    Function editchequenumber() As Boolean

        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchequenumberpaybill"
                    ' The id selects the cheque to update. The procedure receives the amount under
                    ' the name pamount, while the insert procedure receives it as pchequeamount.
                    .Parameters.AddWithValue("pchequenumberid", Me.chequenumberid)
                    .Parameters.AddWithValue("pNumber", Me.Number)
                    .Parameters.AddWithValue("pBank", Me.Bank)
                    .Parameters.AddWithValue("pOceanmasterid", Me.myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pbillpaymentid", Me.billpaymentid)
                    .Parameters.AddWithValue("pamount", Me.chequeamount)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the count that ExecuteNonQuery reports for the procedure. It returns 0 when
    ''' connect() fails or an error is shown.
    ''' </summary>
    Function deletechequenumber() As Integer

        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletechequenumber"
                    .Parameters.AddWithValue("pchequenumberid", Me.chequenumberid)
                    Dim i = .ExecuteNonQuery()
                    ' Return inside the With block still runs Finally, so the command is closed
                    ' and disposed before the count reaches the caller.
                    Return i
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
