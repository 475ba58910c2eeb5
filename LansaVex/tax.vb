' Represents one tax row with an id, a name and a rate, and runs add, edit, delete, list and
' keyword search against the taxes table. It also stores and reads withholding-tax and bank-charge
' percentages, using a tax instance only to carry those values. Every method uses the instance's
' single _cm, points it at _cn after connect() returns True, sets the command type and text, and
' closes the connection in Finally. Writes call stored procedures and reads turn each row into a
' new tax. On error, writes show a message box and return False or 0, while reads stay silent and
' return Nothing.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Globalization



<Serializable()>
Public Class tax
    ''' <summary>
    ''' One command per instance, shared by every method of that instance. Each method that adds
    ''' parameters clears them first.
    ''' </summary>
    Private _cm As New MySqlCommand
    Private _taxid As Int32
    Private _taxname As String
    Private _taxrate As Decimal

    Public Property taxid() As Int32
        Get
            Return _taxid
        End Get
        Set(value As Int32)
            _taxid = value
        End Set
    End Property

    Public Property taxrate() As Decimal
        Get
            Return _taxrate
        End Get
        Set(value As Decimal)
            _taxrate = value
        End Set
    End Property

    Public Property taxname() As String
        Get
            Return _taxname
        End Get
        Set(value As String)
            _taxname = value
        End Set
    End Property
    ''' <summary>
    ''' Read methods build instances through this constructor, passing row values as Object, which
    ''' convert implicitly to the parameter types.
    ''' </summary>
    Public Sub New(Optional ptaxid As Int32 = 0, Optional ptaxname As String = "",
                   Optional ptaxrate As Decimal = 0)
        _taxid = ptaxid
        _taxname = ptaxname
        _taxrate = ptaxrate
    End Sub

    Public Function addtax() As Boolean
        Dim _tInfo = New CultureInfo("en-US", False).TextInfo
        Try

            ' taxid is not sent. When connect() returns False the method reaches End Function
            ' without a Return and yields the Boolean default, False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtax"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptaxname", Me.taxname)
                    .Parameters.AddWithValue("ptaxrate", Me.taxrate)
                    .ExecuteNonQuery()
                    Return True

                End With


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Only the connection is closed; _cm stays alive for the next call on this instance.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try

    End Function
    Public Function addWHtax(Percent As Decimal, AccID As Integer, AccItemID As Integer, inc As Int16) As Boolean
        Dim _tInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWithHoldingTaxPercent"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pAccountID", AccID)
                    .Parameters.AddWithValue("pAccountItemID", AccItemID)
                    ' Percent arrives as a whole-number percent and is stored as a fraction, so 15
                    ' becomes 0.15. selectWHtax later returns the stored 0.15, not 15.
                    .Parameters.AddWithValue("pPercent", Percent / 100)
                    ' inc is passed unchanged as pIncome; selectWHtax hands the IncomeOnly value
                    ' back in taxid.
                    .Parameters.AddWithValue("pIncome", inc)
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

    End Function
    Public Function AddbankchargePercent(Percent As Decimal, AccID As Integer, AccItemID As Integer) As Boolean
        Dim _tInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbankchargePercent"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pAccountID", AccID)
                    .Parameters.AddWithValue("pAccountItemID", AccItemID)
                    ' Uses the same scaling as addWHtax: 2.5 is sent as 0.025, and
                    ' selectBankChargeRate returns 0.025 in taxrate.
                    .Parameters.AddWithValue("pPercent", Percent / 100)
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

    End Function
    Public Function searchtax(ByVal sql As String) As ArrayList

        Try
            If connect() Then
                With _cm
                    .Connection = _cn

                    Dim s1 As String = ""
                    Dim s2 As String = ""
                    Dim s3 As String = ""
                    Dim words() As String = {
                       "taxrate", "taxname"
                    }
                    ' Splits on spaces. Each word gets its own parameter, matched with
                    ' LIKE against both taxrate and taxname. The per-word groups are joined
                    ' with OR, so a row matches if any word appears in either column.
                    Dim items() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    .Parameters.Clear()

                    For Each item As String In items
                        ' s1 is empty for the first word and ") or (" afterwards, and s2 does the
                        ' same with " or " inside each group, so separators fall only between
                        ' parts. For the input "vat 5" the query becomes select * from taxes where
                        ' ((taxrate like @p0 or taxname like @p0) or (taxrate like @p1 or taxname
                        ' like @p1)), with @p0 = "%vat%" and @p1 = "%5%".
                        s3 &= s1
                        s2 = ""
                        For Each fld As String In words
                            s3 &= s2
                            s3 &= fld & " like @p" & n
                            s2 = " or "
                        Next
                        ' Words are bound as values; only the fixed column names and @p names
                        ' enter the SQL text. A % or _ typed in a word still acts as a
                        ' wildcard. Adjacent spaces yield no empty word; only an empty input
                        ' yields one, whose pattern "%%" matches every row with a non-null
                        ' taxrate or taxname.
                        .Parameters.AddWithValue("@p" & n, "%" & item & "%")
                        n += 1
                        s1 = ") or ("
                    Next
                    s3 = "select * from taxes where ((" & s3 & "))"
                    .CommandText = s3
                    .CommandType = CommandType.Text
                    Dim _es As New ArrayList
                    Dim _com As MySqlDataReader = .ExecuteReader
                    Dim _tax As tax
                    Do While _com.Read
                        ' A NULL in any of the three columns fails conversion. The empty Catch
                        ' then hides the error and the method returns Nothing, the same result as
                        ' a failed connect(), while a search with no matches gives an empty list.
                        _tax = New tax(_com.Item("taxid"),
                                          _com.Item("taxname"),
                                          _com.Item("taxrate"))
                        _es.Add(_tax)
                    Loop

                    _com.Close()
                    Return _es
                End With

            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing

    End Function

    Public Function selecttax() As ArrayList
        Try
            If connect() Then
                Dim _com As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from taxes"
                    _com = .ExecuteReader
                    Dim arrItem As New ArrayList
                    Dim Tax As tax
                    Do While _com.Read
                        Tax = New tax(_com.Item("taxid"),
                                          IIf(_com.Item("taxname") Is DBNull.Value _
                                                , "No tax in database ", _com.Item("taxname")),
                                          _com.Item("taxrate"))
                        arrItem.Add(Tax)
                    Loop
                    _com.Close()
                    Return arrItem
                End With

            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    Public Function selectBankChargeRate() As tax
        Try
            If connect() Then
                Dim _com As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBankChargePercent"
                    _com = .ExecuteReader
                    Dim arrItem As tax = Nothing
                    ' Each row overwrites the previous instance, so only the last row the
                    ' procedure returns is kept, and no rows gives Nothing. Only taxrate carries
                    ' data; the id is 0 and the name is empty.
                    Do While _com.Read
                        arrItem = New tax(0, "",
                                          _com.Item("percent"))
                    Loop
                    _com.Close()
                    Return arrItem
                End With

            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectWHtax() As tax

        Try
            If connect() Then
                Dim _com As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWHtax"
                    _com = .ExecuteReader
                    Dim result As tax = Nothing
                    Do While _com.Read
                        ' As in selectBankChargeRate, the last row wins and no rows gives Nothing.
                        ' IncomeOnly goes into taxid, and percent, the fraction saved by addWHtax,
                        ' goes into taxrate.
                        result = New tax(_com.Item("IncomeOnly"),
                                         "",
                                          _com.Item("percent"))
                    Loop
                    _com.Close()
                    Return result
                End With

            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function edittax() As Boolean
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittax"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptaxid", Me.taxid)
                    .Parameters.AddWithValue("ptaxname", Me.taxname)
                    .Parameters.AddWithValue("ptaxrate", Me.taxrate)
                    .ExecuteNonQuery()
                End With
                ' True is returned as soon as the procedure runs without throwing, whether or not
                ' any row had this taxid.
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
    Public Function deletetax() As Int32
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetax"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptaxid", Me.taxid)
                    .ExecuteNonQuery()
                End With
                ' Returns 1 once the procedure runs without an exception, whatever the number of
                ' rows affected. Returns 0 when connect() returns False or after the exclamation
                ' message box.
                Return 1

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function


End Class
