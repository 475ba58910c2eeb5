' Models a carrier record and moves it to and from the MySQL shippinglines data, mostly through
' stored procedures run on the shared connection _cn once connect() returns True. Property setters
' normalise text as it is stored, and the constructor routes values through them, so objects built
' by hand and objects built from reader rows follow the same casing rules. Add, edit and delete
' act on the instance's own property values, so callers fill the object first and then call the
' method. Every database method builds one MySqlCommand, reports errors in a message box, and
' closes the connection and disposes the command in Finally. List readers return ArrayLists of new
' shippingline objects and return Nothing on failure.
Imports MySql.Data.MySqlClient
<Serializable()> Public Class shippingline
    Private _shippinglineid As Integer
    Private _name As String
    Private _address As String
    Private _city As String
    Private _email As String
    Private _phone As String
    Private _postcode As String
    Private _carriercode As String
    Private _country As String
    Private _carrierType As String
    Private _user As User
    Private _demmuragefreeDays As Integer
    Private _demmurageRate As Decimal
    ''' <summary>
    ''' Culture-fixed TextInfo used only by editshippingline to title-case the address and city.
    ''' Inside New, the constructor parameter of the same name hides this field.
    ''' </summary>
    Private pname As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
    ''' <summary>
    ''' Stored and returned upper-case. The setter calls ToUpper on the value, so it needs a
    ''' non-Nothing string; the constructor's "" default meets this.
    ''' </summary>
    Public Property CarrierType As String
        Get
            Return _carrierType.ToUpper
        End Get
        Set(ByVal value As String)
            _carrierType = value.ToUpper
        End Set
    End Property
    Public Property shippinglineid() As Integer
        Get
            Return _shippinglineid
        End Get
        Set(ByVal value As Integer)
            _shippinglineid = value
        End Set

    End Property
    Public Property myUser As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Address, name and city are upper-cased both when set and when read. For example, "Main Rd"
    ''' is stored as "MAIN RD".
    ''' </summary>
    Public Property address() As String
        Get
            Return _address.ToUpper
        End Get
        Set(ByVal value As String)
            _address = value.ToUpper
        End Set

    End Property
    Public Property name() As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set

    End Property
    Public Property city() As String
        Get
            Return _city.ToUpper
        End Get
        Set(ByVal value As String)
            _city = value.ToUpper
        End Set

    End Property
    ''' <summary>
    ''' Email is lower-cased both ways. Phone, postcode, carrier code and country below are kept
    ''' exactly as given.
    ''' </summary>
    Public Property email() As String
        Get
            Return _email.ToLower
        End Get
        Set(ByVal value As String)
            _email = value.ToLower
        End Set

    End Property
    Public Property phone() As String
        Get
            Return _phone
        End Get
        Set(ByVal value As String)
            _phone = value
        End Set

    End Property
    Public Property postcode() As String
        Get
            Return _postcode
        End Get
        Set(ByVal value As String)
            _postcode = value
        End Set

    End Property
    Public Property carriercode() As String
        Get
            Return _carriercode
        End Get
        Set(ByVal value As String)
            _carriercode = value
        End Set

    End Property
    Public Property country() As String
        Get
            Return _country
        End Get
        Set(value As String)
            _country = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 12 through the constructor. No database method here writes this value or the
    ''' rate, and the row readers do not pass either one, so loaded objects always hold 12 free days
    ''' and a rate of 0.
    ''' </summary>
    Public Property DemmuragefreeDays As Integer
        Get
            Return _demmuragefreeDays
        End Get
        Set(value As Integer)
            _demmuragefreeDays = value
        End Set
    End Property
    Public Property DemmurageRate As Decimal
        Get
            Return _demmurageRate
        End Get
        Set(value As Decimal)
            _demmurageRate = value
        End Set
    End Property
    ''' <summary>
    ''' All values except the id pass through the property setters, so normalisation applies. pUser
    ''' defaults to Nothing, which addshippingline cannot accept, because it reads myUser.userid.
    ''' </summary>
    Public Sub New(Optional pshippinglineid As Integer = 0, Optional pname As String = "", Optional paddress As String = "", Optional pcity As String = "", Optional pemail As String = "", Optional pphone As String = "", Optional ppostcode As String = "", Optional pcarriercode As String = "", Optional pcountry As String = "", Optional pCarrierType As String = "", Optional pUser As User = Nothing, Optional pDemmurageFreeDays As Integer = 12, Optional pDemmurageRate As Decimal = 0)
        _shippinglineid = pshippinglineid
        Me.address = paddress
        Me.name = pname
        Me.city = pcity
        Me.email = pemail
        Me.phone = pphone
        Me.postcode = ppostcode
        Me.carriercode = pcarriercode
        Me.country = pcountry
        Me.CarrierType = pCarrierType
        Me.myUser = pUser
        Me.DemmuragefreeDays = pDemmurageFreeDays
        Me.DemmurageRate = pDemmurageRate
    End Sub
    ''' <summary>
    ''' Inserts the current property values through the addshippingline procedure, together with the
    ''' owning user's id. The id property is not sent. It returns True once the procedure runs, and
    ''' False if connect() fails or anything throws.
    ''' </summary>
    Public Function addshippingline() As Boolean
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippingline"
                    .Parameters.AddWithValue("paddress", address)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pcity", city)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pcarriercode", carriercode)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pCarrierType", CarrierType)
                    ' If myUser is Nothing, this line throws; the Catch shows the message and the
                    ' method returns False.
                    .Parameters.AddWithValue("pUserID", myUser.userid)
                    .ExecuteNonQuery()

                    ' Returning from inside Try still runs Finally, so the connection is closed on
                    ' success as well.
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try


        Return False

    End Function
    Public Function searchshippingline(ByVal sql As String) As ArrayList

        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    Dim seperator As String = ""
                    Dim myOrSeperator As String = ""
                    Dim strFiters As String = ""
                    ' Columns tested for each word. Adding a name here adds one more OR term per
                    ' word, and the column must exist in shippinglines.
                    Dim table As String() = {"shippinglinename", "shippinglinecountry"}
                    ' Empty words from repeated spaces are dropped. Only an empty search gives an
                    ' empty word, whose pattern "%%" matches every row with a non-null name or
                    ' country.
                    Dim myarg = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' Gives each word its own parameter name, so the words are bound as values and
                    ' never spliced into the text.
                    Dim wordIndex As Integer = 0


                    For Each s In myarg
                        ' Empty for the first word. From the second word on it closes the previous
                        ' group and opens a new one, joined by OR.
                        strFiters += seperator
                        myOrSeperator = ""
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & s & "%")
                        For Each t In table
                            strFiters += myOrSeperator
                            strFiters += t & " like @word" & wordIndex
                            myOrSeperator = " or "

                        Next
                        wordIndex += 1
                        seperator = ") or ("
                    Next
                    strFiters = "select * from shippinglines where ((" & strFiters & "))"

                    .CommandText = strFiters

                    .CommandType = CommandType.Text
                    Dim myshippinglines As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Do While rd.Read
                        ' Null name, address, city, email, postcode and carrier code become a
                        ' single space. Phone and country are passed without that check, so a null
                        ' in either makes the conversion throw, and the Catch then ends the whole
                        ' read. The carrier type, user and demurrage values are left at the
                        ' constructor defaults.
                        Dim cl As New shippingline(CInt(rd("shippinglineid")),
                                          IIf(rd("shippinglinename") Is DBNull.Value, " ", rd("shippinglinename")),
                                          IIf(rd("shippinglineaddress") Is DBNull.Value, " ", rd("shippinglineaddress")),
                                          IIf(rd("shippinglinecity") Is DBNull.Value, " ", rd("shippinglinecity")),
                                          IIf(rd("shippinglineemail") Is DBNull.Value, " ", rd("shippinglineemail")),
                                          rd("shippinglinephone"), IIf(rd("shippinglinepostcode") Is DBNull.Value, " ", rd("shippinglinepostcode")),
                                          IIf(rd("shippinglinecarriercode") Is DBNull.Value, " ", rd("shippinglinecarriercode")), rd("shippinglinecountry"))

                        myshippinglines.Add(cl)

                    Loop
                    ' The reader is closed before the connection. Finally closes the connection
                    ' again, which is harmless after this explicit close.
                    rd.Close()
                    .Connection.Close()
                    Return myshippinglines

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        ' Reached on any failure, after the message is shown. Callers get Nothing rather than an empty
        ' list and must check for it.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the given user's shipping lines through the stored procedure. Failure shows the
    ''' message and returns Nothing.
    ''' </summary>
    Public Function selectshippingline(ByVal vUserid As Integer) As ArrayList
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingline"
                    .Parameters.AddWithValue("pUserID", vUserid)
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim ship As New ArrayList
                    Do While rd.Read
                        ' Uses the same row-to-object mapping, with the same null handling, as
                        ' searchshippingline.
                        Dim d As New shippingline(
                            CInt(rd("shippinglineid")),
                                           IIf(rd("shippinglinename") Is DBNull.Value, " ", rd("shippinglinename")),
                                          IIf(rd("shippinglineaddress") Is DBNull.Value, " ", rd("shippinglineaddress")),
                                          IIf(rd("shippinglinecity") Is DBNull.Value, " ", rd("shippinglinecity")),
                                          IIf(rd("shippinglineemail") Is DBNull.Value, " ", rd("shippinglineemail")),
                                          rd("shippinglinephone"), IIf(rd("shippinglinepostcode") Is DBNull.Value, " ", rd("shippinglinepostcode")),
                                          IIf(rd("shippinglinecarriercode") Is DBNull.Value, " ", rd("shippinglinecarriercode")), rd("shippinglinecountry"))

                        ship.Add(d)
                    Loop
                    rd.Close()
                    .Connection.Close()

                    Return ship
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same flow as selectshippingline, but it calls the selectAirline procedure. The procedure
    ''' must return the shippingline-named columns, because rows are read by those names.
    ''' </summary>
    Public Function selectAirline(ByVal vUserid As Integer) As ArrayList
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAirline"
                    .Parameters.AddWithValue("pUserID", vUserid)
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim ship As New ArrayList
                    Do While rd.Read
                        Dim d As New shippingline(
                            CInt(rd("shippinglineid")),
                                           IIf(rd("shippinglinename") Is DBNull.Value, " ", rd("shippinglinename")),
                                          IIf(rd("shippinglineaddress") Is DBNull.Value, " ", rd("shippinglineaddress")),
                                          IIf(rd("shippinglinecity") Is DBNull.Value, " ", rd("shippinglinecity")),
                                          IIf(rd("shippinglineemail") Is DBNull.Value, " ", rd("shippinglineemail")),
                                          rd("shippinglinephone"), IIf(rd("shippinglinepostcode") Is DBNull.Value, " ", rd("shippinglinepostcode")),
                                          IIf(rd("shippinglinecarriercode") Is DBNull.Value, " ", rd("shippinglinecarriercode")), rd("shippinglinecountry"))

                        ship.Add(d)
                    Loop
                    rd.Close()
                    .Connection.Close()

                    Return ship
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same flow again, through the selectTruckCompanies procedure, with the same column names
    ''' required.
    ''' </summary>
    Public Function selectTruckCompanies(ByVal vUserid As Integer) As ArrayList
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTruckCompanies"
                    .Parameters.AddWithValue("pUserID", vUserid)
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim ship As New ArrayList
                    Do While rd.Read
                        Dim d As New shippingline(
                            CInt(rd("shippinglineid")),
                                           IIf(rd("shippinglinename") Is DBNull.Value, " ", rd("shippinglinename")),
                                          IIf(rd("shippinglineaddress") Is DBNull.Value, " ", rd("shippinglineaddress")),
                                          IIf(rd("shippinglinecity") Is DBNull.Value, " ", rd("shippinglinecity")),
                                          IIf(rd("shippinglineemail") Is DBNull.Value, " ", rd("shippinglineemail")),
                                          rd("shippinglinephone"), IIf(rd("shippinglinepostcode") Is DBNull.Value, " ", rd("shippinglinepostcode")),
                                          IIf(rd("shippinglinecarriercode") Is DBNull.Value, " ", rd("shippinglinecarriercode")), rd("shippinglinecountry"))

                        ship.Add(d)
                    Loop
                    rd.Close()
                    .Connection.Close()

                    Return ship
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row matching shippinglineid with the current values. The user id, free days and
    ''' rate are not sent, so those stored values are untouched by this call.
    ''' </summary>
    Public Function editshippingline() As Boolean
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippingline"
                    .Parameters.AddWithValue("pshippinglineid", shippinglineid)
                    .Parameters.AddWithValue("pname", name)
                    ' The getters return upper case, and ToTitleCase leaves all-capital words as
                    ' they are. So "12 HIGH STREET" is sent unchanged, while mixed-case words
                    ' would be title-cased.
                    .Parameters.AddWithValue("paddress", pname.ToTitleCase(address))
                    .Parameters.AddWithValue("pcity", pname.ToTitleCase(city))
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pcarriercode", carriercode)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pCarrierType", CarrierType)
                    .ExecuteNonQuery()
                    ' Closed here as well as in Finally. The early Return still passes through
                    ' Finally.
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        Return False

    End Function
    ''' <summary>
    ''' Renames through the editshippinglineName procedure using only its two arguments, not the
    ''' instance state. The names are sent exactly as given, without the upper-casing the name
    ''' property applies. It returns True whenever the procedure runs, however many rows change.
    ''' </summary>
    Public Function editshippinglineName(ByVal oldname As String, ByVal newName As String) As Boolean
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippinglineName"
                    .Parameters.AddWithValue("poldname", oldname)
                    .Parameters.AddWithValue("pnewname", newName)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
        Return False

    End Function
    ''' <summary>
    ''' Fetches only the name for id sid. It returns the first row found, or Nothing when no row
    ''' matches. Any exception also returns Nothing, and unlike the other methods it shows no
    ''' message.
    ''' </summary>
    Public Function selectshippinglinebyid(ByVal sid As Integer) As shippingline
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select shippinglinename from shippinglines where shippinglineid = " & sid

                    .CommandType = CommandType.Text
                    Dim bank As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader

                    Do While rd.Read
                        ' The returned object carries id 0, not sid, and its name is upper-cased
                        ' by the setter. Callers that need the id must keep sid themselves.
                        Dim m As New shippingline(0, rd("shippinglinename"))
                        Return m
                    Loop
                    rd.Close()
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()

        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Deletes by the instance's shippinglineid. It returns 1 once the procedure runs and 0 on any
    ''' failure, instead of a Boolean.
    ''' </summary>
    Public Function deleteshippingline() As Integer
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshippingline"
                    .Parameters.AddWithValue("pshippinglineid", shippinglineid)
                    .ExecuteNonQuery()
                    ' Returning here still runs Finally, which closes the connection and disposes
                    ' the command.
                    Return 1
                End With

            End If
        Catch myerror As MySqlException
            ' This handler must stay before the general Exception one, because VB runs the first
            ' Catch that matches. MySQL error 1451 is the foreign-key refusal to delete a row
            ' still referenced elsewhere, shown here as a consolidation link. Every MySQL error,
            ' 1451 or not, falls through to return 0, and errors other than 1451 show their message.
            If myerror.Number = 1451 Then
                MsgBox("Shipping Line linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()

        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Lists vendors of type vt through the selectexpensevendor procedure, passing the single
    ''' character as pvendortype.
    ''' </summary>
    Public Function selectexpensevendor(ByVal vt As Char) As ArrayList
        Dim scmd As New MySqlCommand
        Try
            If connect() Then
                With scmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensevendor"
                    .Parameters.AddWithValue("pvendortype", vt)
                    Dim myexpensevendorarray As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Do While rd.Read
                        ' Only the id and name are read. Every other field keeps its constructor
                        ' default: empty strings, 12 free days and a rate of 0.
                        Dim m As New shippingline(CInt(rd("shippinglineid")), rd("shippinglinename"))
                        myexpensevendorarray.Add(m)
                    Loop
                    rd.Close()
                    ' The connection stays open until Finally closes it, which happens after this
                    ' Return.
                    Return myexpensevendorarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()

        End Try
        Return Nothing
    End Function
End Class
