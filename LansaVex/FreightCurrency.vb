' Represents one freight currency (code, exchange rate, symbol, unit names, owning user and stamp)
' and loads or saves such records in MySQL. Each data method calls connect(), runs a stored
' procedure or SQL text on the shared connection _cn, and maps rows back into new freightcurrency
' objects. The connection is closed in every method's Finally block, so each call opens and
' releases its own connection. Errors are shown with MsgBox and reported as False, 0 or Nothing
' rather than thrown.
Imports System.ComponentModel
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable>
Public Class freightcurrency

    Dim _freightcurrencyid As Integer
    Public Property freightcurrencyid As Integer
        Get
            Return _freightcurrencyid
        End Get
        Set(value As Integer)
            _freightcurrencyid = value
        End Set
    End Property

    Dim _freightcurrency As String
    Dim _exchangerate As Decimal
    ''' <summary>
    ''' The constructor stores the raw value, but the getter uppercases on every read, so callers
    ''' always see the code in upper case, e.g. "usd" comes back as "USD".
    ''' </summary>
    Public Property freightcurrency As String
        Get
            Return _freightcurrency.ToUpper()
        End Get
        Set(value As String)
            _freightcurrency = value.ToUpper()
        End Set
    End Property
    Public Property exchangerate As Decimal
        Get
            Return _exchangerate
        End Get
        Set(value As Decimal)
            _exchangerate = value
        End Set
    End Property
    Dim _user As User
    Dim _currencystamp As Date

    Dim _currencyUnit As String
    Dim _currencyUnitMultiple As String

    Property CurrencyUnitMultiple As String
        Get
            Return _currencyUnitMultiple.ToUpper()
        End Get
        Set(value As String)
            _currencyUnitMultiple = value.ToUpper()
        End Set
    End Property

    Property CurrencyUnit As String
        Get
            Return _currencyUnit.ToUpper()
        End Get
        Set(value As String)
            _currencyUnit = value.ToUpper()
        End Set
    End Property

    Public Property freightcurrencyuser As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Read-only, so the stamp can only be set through the constructor. When the constructor gets
    ''' no stamp, it holds the default Date value.
    ''' </summary>
    Public ReadOnly Property currencystamp As Date
        Get
            Return _currencystamp
        End Get

    End Property

    Dim _currencysymbol As String
    Public Property currencysymbol As String
        Get
            Return _currencysymbol
        End Get
        Set(value As String)
            _currencysymbol = value

        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so a partial object can be built, as seelectfreightcurrencyInUse
    ''' does with only a symbol. Unit and unit-multiple go through their properties and are
    ''' uppercased on store, while the other fields are assigned directly.
    ''' </summary>
    Sub New(Optional pfreightcurrencyid As Integer = 0, Optional pfreightcurrency As String = "", Optional pexchangerate As Decimal = 0, Optional pcurrencysymbol As String = "", Optional puser As User = Nothing, Optional pcurrencystamp As Date = Nothing, Optional ByVal pcurrencyUnit As String = "", Optional ByVal pcurrencyUnitMultiple As String = "")
        Me._freightcurrencyid = pfreightcurrencyid
        _freightcurrency = pfreightcurrency
        _exchangerate = pexchangerate
        _user = puser
        _currencystamp = pcurrencystamp
        _currencysymbol = pcurrencysymbol
        ' Assigning through the properties matters here, because their setters call ToUpper on the
        ' value.
        Me.CurrencyUnitMultiple = pcurrencyUnitMultiple
        Me.CurrencyUnit = pcurrencyUnit


    End Sub

    ''' <summary>
    ''' Inserts this currency through the addfreightcurrency procedure. freightcurrencyuser must be
    ''' set, since its userid is read for puserid. If connect() fails, the function ends without a
    ''' Return and so yields the Boolean default False.
    ''' </summary>
    Function addfreightcurrency() As Boolean

        Dim myculture As CultureInfo = New CultureInfo("en-US", False)
        Dim titleCase As TextInfo = myculture.TextInfo

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightcurrency"
                    ' Parameter names must match the stored procedure's parameter names exactly.
                    .Parameters.AddWithValue("pfreightcurrency", freightcurrency)
                    .Parameters.AddWithValue("pexchangerate", exchangerate)
                    .Parameters.AddWithValue("puserid", Me.freightcurrencyuser.userid)
                    .Parameters.AddWithValue("pcurrencysymbol", Me.currencysymbol)
                    .Parameters.AddWithValue("pCurrencyUnitMultiple", Me.CurrencyUnitMultiple)
                    .Parameters.AddWithValue("pCurrencyUnit", Me.CurrencyUnit)

                    .ExecuteNonQuery()

                    Return True

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            ' Finally still runs after the Return inside Try, so the connection is closed on
            ' success as well as on error.
            cmd.Connection?.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Returns every currency joined to its user, giving an empty list when there are no rows. If
    ''' any column is DBNull, CStr, CInt, CDec or CDate throws, and the whole call returns Nothing.
    ''' </summary>
    Function seelectfreightcurrency() As ArrayList
        Dim dr As MySqlDataReader

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from freightcurrencies fc inner join users u on (fc.userid = u.userid)"

                    dr = .ExecuteReader

                    Dim a As New ArrayList

                    Do While dr.Read
                        ' The fullname column comes from the users join and supplies the User
                        ' shown alongside each currency.
                        Dim freightcurrency As New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CDec(dr("exchangerate")), CStr(dr("currencysymbol")), New User(CInt(dr("userid")), CStr(dr("fullname"))), CDate(dr("freightcurrencystamp")), CStr(dr("CurrencyUnit")), CStr(dr("CurrencyUnitMultiple")))

                        a.Add(freightcurrency)
                    Loop

                    dr.Close()

                    Return a

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            cmd.Connection?.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Finds the currency linked to the freightsetup row flagged DefaultCurrency = 1. The loop
    ''' keeps overwriting defaultCu, so if several rows match, the last one read wins. With no match
    ''' it returns Nothing.
    ''' </summary>
    Function DefaultFreightSetUpCurrency() As freightcurrency
        Dim dr As MySqlDataReader

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT * FROM freightsetup fs INNER JOIN freightcurrencies fc ON (fs.CurrencyID = fc.freightcurrencyid) WHERE DefaultCurrency = 1"

                    dr = .ExecuteReader

                    Dim defaultCu As freightcurrency = Nothing

                    Do While dr.Read

                        ' No stamp or unit columns are mapped here, so the result has the default
                        ' stamp and empty unit strings, and its User carries only an id.
                        defaultCu = New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CDec(dr("exchangerate")), CStr(dr("currencysymbol")), New User(CInt(dr("userid"))), Nothing)

                    Loop

                    dr.Close()

                    Return defaultCu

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
    ''' Returns one object per row of selectfreightCurrencies, filled only with currencysymbol. The
    ''' id, code and exchange rate stay at the constructor defaults of 0, "" and 0.
    ''' </summary>
    Function seelectfreightcurrencyInUse() As ArrayList
        Dim dr As MySqlDataReader

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightCurrencies"

                    dr = .ExecuteReader

                    Dim a As New ArrayList

                    Do While dr.Read
                        Dim freightcurrency As New freightcurrency(, , , CStr(dr("currencysymbol")))

                        a.Add(freightcurrency)
                    Loop

                    dr.Close()

                    Return a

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
    ''' Same query and mapping as seelectfreightcurrency. Only opening the reader is awaited; the
    ''' rows are then read synchronously with dr.Read.
    ''' </summary>
    Public Async Function seelectfreightcurrencyAsync() As Task(Of ArrayList)

        Dim dr As MySqlDataReader

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from freightcurrencies fc inner join users u on (fc.userid = u.userid)"

                    dr = Await .ExecuteReaderAsync

                    Dim a As New ArrayList

                    Do While dr.Read
                        Dim freightcurrency As New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CDec(dr("exchangerate")), CStr(dr("currencysymbol")), New User(CInt(dr("userid")), CStr(dr("fullname"))), CDate(dr("freightcurrencystamp")), CStr(dr("CurrencyUnit")), CStr(dr("CurrencyUnitMultiple")))

                        a.Add(freightcurrency)
                    Loop

                    dr.Close()

                    Return a

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            cmd.Connection?.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row identified by freightcurrencyid with every editable field. It needs
    ''' freightcurrencyuser to be set, and it returns False when connect() fails or the procedure
    ''' throws.
    ''' </summary>
    Function editfreightcurrency() As Boolean

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightcurrency"
                    .Parameters.AddWithValue("pfreightcurrencyid", freightcurrencyid)
                    .Parameters.AddWithValue("pfreightcurrency", freightcurrency)
                    .Parameters.AddWithValue("pexchangerate", exchangerate)
                    .Parameters.AddWithValue("puserid", Me.freightcurrencyuser.userid)
                    .Parameters.AddWithValue("pcurrencysymbol", Me.currencysymbol)
                    .Parameters.AddWithValue("pCurrencyUnitMultiple", Me.CurrencyUnitMultiple)
                    .Parameters.AddWithValue("pCurrencyUnit", Me.CurrencyUnit)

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
    ''' Changes only the exchange rate of the row identified by freightcurrencyid, leaving the code,
    ''' symbol, units and user as they are.
    ''' </summary>
    Function editForexRate() As Boolean

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editForexRate"
                    .Parameters.AddWithValue("pfreightcurrencyid", freightcurrencyid)
                    .Parameters.AddWithValue("pexchangerate", exchangerate)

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
    ''' Returns 1 after the procedure runs and 0 on an exception. If connect() fails it also returns
    ''' 0, the Integer default. The success value does not check whether a row actually matched the
    ''' id.
    ''' </summary>
    Function deletefreightcurrency() As Integer

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightcurrency"
                    .Parameters.AddWithValue("pfreightcurrencyid", freightcurrencyid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            ' This Finally only closes the connection.
            cmd.Connection?.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the currency produced by selectLocalCurrency. If several rows come back, the last
    ''' one read wins, and it returns Nothing when there are none. The user is left as Nothing and
    ''' the unit fields as empty strings.
    ''' </summary>
    Function selectLocalCurrency() As freightcurrency
        Dim dr As MySqlDataReader

        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectLocalCurrency"

                    dr = .ExecuteReader
                    Dim freightcurrency As freightcurrency = Nothing
                    Do While dr.Read
                        ' Unlike the list queries, this mapping sets no user, so code reading
                        ' freightcurrencyuser.userid on the result would hit a null reference.
                        freightcurrency = New freightcurrency(CInt(dr("freightcurrencyid")), CStr(dr("freightcurrency")), CDec(dr("exchangerate")), CStr(dr("currencysymbol")), Nothing, CDate(dr("freightcurrencystamp")))
                    Loop
                    dr.Close()
                    Return freightcurrency
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' Reached only when connect() returns False, since both the success and catch paths return
        ' earlier.
        Return Nothing
    End Function

End Class
