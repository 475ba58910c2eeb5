' Holds one freight commission or processing-fee setup and moves it to and from MySQL stored
' procedures. An instance is filled through the constructor or properties. Its add, edit or delete
' method then opens the connection via connect(), binds the instance's current values on the
' single command _cm and runs the procedure. The two select methods work the other way, turning
' each row into a new instance with its own freightcurrency object. The processing-fee methods
' reuse FreightSetupID as the fee id and FreightDocCommission as the fee amount.
Imports MySql.Data.MySqlClient
''' <summary>
''' Serializable so instances can be copied or stored whole; the command field further down is
''' excluded from that.
''' </summary>
<Serializable()> Public Class freightsetup
    Private _freightSetupID As Integer
    Private _freightCommissionPercent As Decimal
    Private _freightDocCommission As Decimal
    Private _freightDocCommissionAmount As Decimal

    ''' <summary>
    ''' Nothing by default from the constructor; currencyCombo and every write method read a member
    ''' of it, so it must be set first.
    ''' </summary>
    Private _freightCurrency As freightcurrency
    Private _defaultCurrency As Short
    Public Property DefaultCurrency As Short
        Get
            Return _defaultCurrency
        End Get
        Set(ByVal value As Short)
            _defaultCurrency = value
        End Set
    End Property

    Public Property FreightSetupID As Integer
        Get
            Return _freightSetupID
        End Get
        Set(ByVal value As Integer)
            _freightSetupID = value
        End Set
    End Property

    Public Property FreightCommissionPercent As Decimal
        Get
            Return _freightCommissionPercent
        End Get
        Set(ByVal value As Decimal)
            _freightCommissionPercent = value
        End Set
    End Property

    Public Property FreightDocCommission As Decimal
        Get
            Return _freightDocCommission
        End Get
        Set(ByVal value As Decimal)
            _freightDocCommission = value
        End Set
    End Property

    Public Property freightCurrency As freightcurrency
        Get
            Return _freightCurrency
        End Get
        Set(ByVal value As freightcurrency)
            _freightCurrency = value
        End Set
    End Property

    ''' <summary>
    ''' Display text for a currency list; reading it while freightCurrency is Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public ReadOnly Property currencyCombo As String
        Get
            Return freightCurrency.freightcurrency
        End Get
    End Property

    ''' <summary>
    ''' Only set through the constructor or this setter; none of the database methods below send or
    ''' read it, so selected instances keep 0 here.
    ''' </summary>
    Public Property FreightDocCommissionAmount As Decimal
        Get
            Return _freightDocCommissionAmount
        End Get
        Set(ByVal value As Decimal)
            _freightDocCommissionAmount = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional so the select methods can pass only the columns they have;
    ''' omitted numbers stay 0 and the currency stays Nothing. Positionally, the doc commission
    ''' comes before the default currency.
    ''' </summary>
    Public Sub New(Optional pFreightSetupID As Integer = 0, Optional pfreightCommissionPercent As Decimal = 0, Optional pfreightCurrency As freightcurrency = Nothing, Optional pfreightDocCommission As Decimal = 0, Optional pDefaultCurrency As Short = 0, Optional pfreightDocCommissionAmt As Decimal = 0)
        FreightSetupID = pFreightSetupID
        FreightCommissionPercent = pfreightCommissionPercent
        FreightDocCommission = pfreightDocCommission
        FreightDocCommissionAmount = pfreightDocCommissionAmt
        freightCurrency = pfreightCurrency
        DefaultCurrency = pDefaultCurrency
    End Sub
    ''' <summary>
    ''' One command shared by every database method of the instance; NonSerialized keeps it out of
    ''' serialized copies.
    ''' </summary>
    <NonSerialized()> Private _cm As New MySqlCommand
    ''' <summary>
    ''' Returns Short, so Return True converts to -1 on success; an exception shows its message and
    ''' gives 0, and a failed connect() also gives 0. The new row's id is not read back into
    ''' FreightSetupID.
    ''' </summary>
    Public Function addFreightSetup() As Short
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreightSetup"
                    ' Clearing first drops parameters left on the shared command by an earlier
                    ' call.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pCurrencyID", freightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreightDocCommission", FreightDocCommission)
                    .Parameters.AddWithValue("pfreightCommissionPercent", FreightCommissionPercent)
                    .Parameters.AddWithValue("pDefaultCurrency", DefaultCurrency)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs after either Return, so the connection is closed before the caller sees the
            ' result.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Same flow and return values as addFreightSetup, but only the currency id and the fee amount
    ''' held in FreightDocCommission are passed.
    ''' </summary>
    Public Function addFreightProcessFeeSetup() As Short
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreightProcessFeeSetup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pCurrencyID", freightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreightDocCommission", FreightDocCommission)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Gives an ArrayList of freightsetup, which is empty when no rows match. It returns Nothing
    ''' when connect() fails or any exception occurs, and the exception is swallowed without a
    ''' message.
    ''' </summary>
    Public Function selectFreightSetup() As ArrayList
        Dim _dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightSetup"
                    _dr = .ExecuteReader
                    Dim setups As New ArrayList
                    Dim fs As freightsetup
                    Do While _dr.Read
                        ' A DBNull in any of these columns fails the implicit conversion, so the
                        ' whole call returns Nothing rather than skipping the row.
                        fs = New freightsetup(_dr("FreightSetupID"), _dr("freightCommissionPercent"), _
                                   New freightcurrency(_dr("freightcurrencyid"), _dr("freightcurrency"), _dr("exchangerate"), _dr("currencysymbol")), _dr("freightDocCommission"),
                                  _dr("DefaultCurrency"))
                        setups.Add(fs)
                    Loop
                    ' Closed only on the success path; on an exception the Finally block still
                    ' closes the connection.
                    _dr.Close()
                    Return setups

                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectFreightProcessFeeSetup() As ArrayList
        Dim _dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessFeeSetup"
                    _dr = .ExecuteReader
                    Dim setups As New ArrayList
                    Dim fs As freightsetup
                    Do While _dr.Read
                        ' FeeID lands in FreightSetupID and Fee in FreightDocCommission; the
                        ' skipped arguments leave the commission percent and default currency at
                        ' 0.
                        fs = New freightsetup(_dr("FeeID"), , _
                                   New freightcurrency(_dr("freightcurrencyid"), _dr("freightcurrency"), _dr("exchangerate"), _dr("currencysymbol")), _dr("Fee"),)
                        setups.Add(fs)
                    Loop
                    _dr.Close()
                    Return setups

                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row whose id is FreightSetupID, so the instance needs that id, as
    ''' selectFreightSetup supplies. Success gives -1, and errors give 0 with no message.
    ''' </summary>
    Public Function editFreightSetup() As Short
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editFreightSetup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pFreightSetupID", FreightSetupID)
                    .Parameters.AddWithValue("pfreightCurrencyID", freightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreightDocCommission", FreightDocCommission)
                    .Parameters.AddWithValue("pfreightCommissionPercent", FreightCommissionPercent)
                    .Parameters.AddWithValue("pDefaultCurrency", DefaultCurrency)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            ' Clears again after the call, so the next method starts with an empty parameter list
            ' even if it does not clear.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    Public Function editFreightProcessFeeSetup() As Short
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editFreightProcessFeeSetup"
                    .Parameters.Clear()
                    ' Keyed by FreightSetupID, which selectFreightProcessFeeSetup fills from
                    ' FeeID.
                    .Parameters.AddWithValue("pFeeID", FreightSetupID)
                    .Parameters.AddWithValue("pfreightCurrencyID", freightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pfreightDocCommission", FreightDocCommission)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns Integer rather than Short: 1 on success, 0 on failure or no connection, with an
    ''' exclamation box for errors.
    ''' </summary>
    Public Function deleteFreightSetupID() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteFreightSetup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pFreightSetupID", FreightSetupID)
                    .ExecuteNonQuery()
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
