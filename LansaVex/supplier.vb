' Keeps one client or supplier record (id, name, address, city, contact numbers, country, client
' number, credit amount and a type string) and reads and writes it in MySQL through the shared
' connection _cn. Each data method builds a command only after connect() returns True. Write
' methods send this object's own properties, either as stored procedure parameters or joined into
' SQL text, so callers must set the properties first. Read methods turn each row into a new
' supplier, filling only the columns that query returns, and collect them in an ArrayList. Errors
' mostly show a message box and return False, 0 or Nothing, and each Finally block closes the
' connection.
Imports MySql.Data.MySqlClient

''' <summary>
''' The Serializable attribute lets runtime serializers copy the instance's field values.
''' </summary>
<Serializable>
Public Class supplier
    ' all properties
    Private _supplierid As Integer
    Public Property supplierid() As Integer
        Get
            Return _supplierid
        End Get
        Set(ByVal value As Integer)
            _supplierid = value
        End Set
    End Property
    Private _address As String
    Public Property address() As String
        Get
            Return _address
        End Get
        Set(ByVal value As String)
            _address = value
        End Set
    End Property
    Private _name As String
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    ''' <summary>
    ''' Display text with the client number in brackets. For example, name "ACME" and number "C12"
    ''' give "ACME [ C12 ]". VB's &amp; operator treats a Nothing number as empty text, which gives
    ''' "ACME [  ]".
    ''' </summary>
    Public ReadOnly Property clientcombo() As String
        Get
            Return _name & " [ " & _clientnumber & " ]"
        End Get
    End Property
    ''' <summary>
    ''' Display text that holds the name alone, for lists where the client number is not wanted.
    ''' </summary>
    Public ReadOnly Property clientcombo1() As String
        Get
            Return _name
        End Get
    End Property
    Private _city As String
    Public Property city() As String
        Get
            Return _city
        End Get
        Set(ByVal value As String)
            _city = value
        End Set
    End Property
    Private _email As String
    Public Property email() As String
        Get
            Return _email
        End Get
        Set(ByVal value As String)
            _email = value
        End Set
    End Property
    Private _phone As String
    Public Property phone() As String
        Get
            Return _phone
        End Get
        Set(ByVal value As String)
            _phone = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the Type property further down. The add and edit procedures send it as
    ''' pType, and selectSuppliersByType uses it as its filter.
    ''' </summary>
    Private _Type As String
    Private _fax As String
    Public Property fax() As String
        Get
            Return _fax
        End Get
        Set(ByVal value As String)
            _fax = value
        End Set
    End Property
    Private _country As String
    Public Property country() As String
        Get
            Return _country
        End Get
        Set(ByVal value As String)
            _country = value
        End Set
    End Property
    Private _clientnumber As String
    Public Property clientnumber() As String
        Get
            Return _clientnumber
        End Get
        Set(ByVal value As String)
            _clientnumber = value
        End Set
    End Property
    ''' <summary>
    ''' Amount sent by addcredit, addClientACBalance and editcredit. None of the row readers set it,
    ''' so it stays 0 on every object they build.
    ''' </summary>
    Private _credit As Decimal
    Public Property credit() As Decimal
        Get
            Return _credit
        End Get
        Set(ByVal value As Decimal)
            _credit = value
        End Set
    End Property
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            _Type = value
        End Set
    End Property

    ''' <summary>
    ''' en-US text helper created with useUserOverride False, so its casing rules ignore the
    ''' machine's regional settings. Inside New, the parameter of the same name hides this field.
    ''' </summary>
    Dim pname As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Every parameter is optional, so each reader can fill only the columns its query returns and
    ''' skip the rest with empty commas. For example, New supplier(id, name, addr, , , , , , number)
    ''' puts the client number in the ninth slot and leaves city, email, phone, fax and country as
    ''' "". The string defaults of "" let addsupplier and editsupplier call ToUpper without a null
    ''' check on objects built here.
    ''' </summary>
    Public Sub New(Optional ByVal pSupplierid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal paddress As String = "", Optional ByVal pcity As String = "", _
              Optional ByVal pemail As String = "", Optional ByVal pphone As String = "", _
              Optional ByVal pfax As String = "", _
              Optional ByVal pcountry As String = "", Optional ByVal pclientnumber As String = "", Optional pcredit As Decimal = 0, Optional pType As String = "")
        _supplierid = pSupplierid
        _name = pname
        _address = paddress
        _name = pname
        _city = pcity
        _country = pcountry
        _email = pemail
        _phone = pphone
        _fax = pfax
        _clientnumber = pclientnumber
        _credit = pcredit
        ' Goes through the property setter, which only stores the value in _Type, so the result is
        ' the same as a direct field assignment.
        Me.Type = pType
    End Sub
    ''' <summary>
    ''' Calls the addsupplier procedure with this object's fields. Name, address and city are sent
    ''' in upper case; email, phone, fax, country and Type are sent as they are. The id, client
    ''' number and credit are not sent. If a string property is Nothing, ToUpper throws; the Catch
    ''' shows the message and returns False. If connect() returns False, no Return runs, and the
    ''' function ends with VB's default value of False.
    ''' </summary>
    Public Function addsupplier() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplier"

                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pType", Type)
                    .ExecuteNonQuery()
                    ' Closes the connection as soon as the insert is done. The Finally block
                    ' closes it again, and a second Close on an ADO.NET connection has no effect.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after both the Return True and the Return False paths. cm.Connection is
            ' still Nothing only when connect() returned False before the connection was assigned.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same parameters and flow as addsupplier, but it calls addclientWHT, sends the caller's wht
    ''' flag as pWht and leaves out pType.
    ''' </summary>
    Public Function addclient(ByVal wht As Boolean) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientWHT"

                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pWht", wht)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    Public Function searchclient(ByVal sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim totalsql = ""
                    Dim strSearch = ""
                    Dim AND_ As String = ""
                    Dim pfields() = {"clientname", "clientnumber"}
                    ' In a MySQL LIKE pattern the backslash is the default escape character, so
                    ' the escaped quote still matches a literal quote in the client data.
                    sql = sql.Replace("'", "\'")
                    ' Empty words from double or trailing spaces are dropped. Only empty input
                    ' yields an empty word, whose pattern "%%" matches every non-NULL value, so a
                    ' blank search returns nearly every client.
                    Dim allwords() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' Numbers the parameters so each word gets its own name: @word0, @word1, and
                    ' so on.
                    Dim wordIndex As Integer = 0
                    For Each word As String In allwords
                        ' Empty before the first word. For later words it holds ") or (", which
                        ' closes the previous word's group and opens the next.
                        strSearch &= AND_
                        ' Cleared so the first field inside the new group gets no leading " or ".
                        AND_ = ""
                        ' Wraps the word in % so it matches anywhere in the field. For example,
                        ' "smi" becomes "%smi%" and matches "SMITH".
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        For Each field As String In pfields
                            strSearch &= AND_
                            strSearch &= field & " like @word" & wordIndex
                            ' From the second field on, the fields within one word's group are
                            ' joined with OR.
                            AND_ = " or "
                        Next
                        AND_ = ") or ("
                        wordIndex += 1
                    Next

                    ' The doubled outer parentheses close the first and last groups that the ") or
                    ' (" joins leave open.
                    strSearch = "select * from clients where ((" & strSearch & "))"

                    .CommandText = strSearch
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    ' The reader shares the command's connection, so it is closed before that
                    ' connection closes.
                    Dim mcd As MySqlDataReader = .ExecuteReader

                    While mcd.Read
                        ' A NULL email or fax becomes a single space, and a NULL client number
                        ' becomes "". Other columns are passed straight to String parameters, so
                        ' they must hold values for that conversion to succeed. Credit and Type
                        ' are not read and keep 0 and "".
                        Dim a_supplier As New supplier(mcd("ClientId"), mcd("clientname"), mcd("clientaddress"), mcd("clientcity"), IIf(mcd("clientemail") Is DBNull.Value, " ", mcd("clientemail")), mcd("clientphone"), IIf(mcd("clientfax") Is DBNull.Value, " ", mcd("clientfax")), mcd("clientcountry"), IIf(mcd("clientnumber") Is DBNull.Value, "", mcd("clientnumber")))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Callers must tell this Nothing (an error) apart from an empty list (no match).
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Rows from the selectclientforpayment procedure become suppliers with only id, name, address
    ''' and client number. An exception shows no message, leaves the Catch, and ends at Return
    ''' Nothing.
    ''' </summary>
    Public Function selectclient4payment() As ArrayList
        Dim cm As New MySqlCommand
        Dim mcd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientforpayment"
                    mcd = .ExecuteReader
                    Dim list As New ArrayList
                    While mcd.Read
                        Dim a_supplier As New supplier(mcd("ClientId"), mcd("clientname"), mcd("clientaddress"), , , , , , mcd("clientnumber"))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Inserts this object's id as the only value in the VALUES list. The insert succeeds only when
    ''' with_holdingtaxclients takes exactly one value per row. Failure returns False without a
    ''' message.
    ''' </summary>
    Public Function AddWHTClient() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "insert into with_holdingtaxclients values (" & supplierid & ")"
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True once the delete runs, even when no row matched, because the row count from
    ''' ExecuteNonQuery is ignored.
    ''' </summary>
    Public Function deleteWHTClient() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from with_holdingtaxclients where clientid =  " & supplierid
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' foundId stays 0 when no row is found, so True means a row with a positive clientid exists; a
    ''' failed query also returns False, the same as "not listed".
    ''' </summary>
    Public Function SelectWHTClient() As Boolean
        Dim cm As New MySqlCommand
        Dim foundId As Integer
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select clientid from with_holdingtaxclients where clientid = " & supplierid
                    mdr = .ExecuteReader
                    ' Keeps the last row's id. Every row matched the same clientid, so the value
                    ' is the same whichever row comes last.
                    While mdr.Read
                        foundId = mdr("ClientId")
                    End While
                    mdr.Close()
                    If foundId > 0 Then
                        Return True
                    Else
                        Return False
                    End If
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Same mapping as selectclient4payment, filled from the selectclientforfreightpayment
    ''' procedure. Errors are silent and give Nothing.
    ''' </summary>
    Public Function selectclient4Freightpayment() As ArrayList
        Dim cm As New MySqlCommand
        Dim mcd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientforfreightpayment"
                    mcd = .ExecuteReader
                    Dim list As New ArrayList
                    While mcd.Read
                        Dim a_supplier As New supplier(mcd("ClientId"), mcd("clientname"), mcd("clientaddress"), , , , , , mcd("clientnumber"))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the two dates as procedure parameters. The id column here is named myclientId, not
    ''' ClientId, and each object gets only id, name and client number.
    ''' </summary>
    Public Function selectDepositClients(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cm As New MySqlCommand
        Dim mcd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDepositClients"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    mcd = .ExecuteReader
                    Dim list As New ArrayList
                    While mcd.Read
                        Dim a_supplier As New supplier(mcd("myclientId"), mcd("clientname"), , , , , , , mcd("clientnumber"))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the raw credit value of each row for one client and one house, not a sum, so two
    ''' rows give a two-item list. The alias "credit credit" keeps the column name credit for the
    ''' reader lookup.
    ''' </summary>
    Public Function selectclientcredits(ByVal pcid As Integer, ByVal phseid As Integer) As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try

            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Both ids are Integer parameters, so only digits and a sign can enter the SQL
                    ' text.
                    .CommandText = "select credit credit from clientcredits where clientid = " & pcid & " and houseid = " & phseid
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        list.Add(mdr("credit"))
                    End While
                    mdr.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sums credits over all projects whose clientId is this object's id. Grouping by that single
    ''' client gives one row at most, so the list holds zero items (no credits) or one item. For
    ''' example, credits of 100 and 50 on two projects return a list with 150.
    ''' </summary>
    Public Function selectclientcredits() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try

            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select sum(credit) credit from clientcredits cr, project pr where cr.projectid = pr.projectId and pr.clientId = " & _supplierid & " group by pr.clientid"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        list.Add(mdr("credit"))
                    End While
                    mdr.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every supplier row into objects with id, name, address and email. The email goes in
    ''' the fifth slot, which skips city, so city stays "". Unlike most readers, the connection is
    ''' not closed inside the With block; the Finally block closes it.
    ''' </summary>
    Public Function selectAllSuppliers() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from suppliers"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("SupplierId"), mdr("Suppliername"), mdr("Supplieraddress"), , mdr("Supplieremail"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters through the SelectSupplierByType procedure using this object's Type, so set Type
    ''' before calling. The object mapping matches selectAllSuppliers.
    ''' </summary>
    Public Function selectSuppliersByType() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectSupplierByType"
                    .Parameters.AddWithValue("pSupplierType", Type)
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("SupplierId"), mdr("Suppliername"), mdr("Supplieraddress"), , mdr("Supplieremail"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads comboclients sorted by name, with only id, name and client number. That is what
    ''' clientcombo needs to build its display text.
    ''' </summary>
    Public Function selectclientCombo() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from comboclients order by clientname asc"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("ClientId"), mdr("clientname"), , , , , , , mdr("clientnumber"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Objects built from the selectOpenCustomers procedure carry only id and name; every other
    ''' property keeps its default.
    ''' </summary>
    Public Function selectOpenCustomers() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenCustomers"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("ClientId"), mdr("clientname"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists clients with at least one clientcredits row whose credit is above zero.
    ''' </summary>
    Public Function selectclient4refund() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' In MySQL, DISTINCT applies to the whole selected row, and the parentheses
                    ' only group the first column. A client with several positive credits still
                    ' appears once, because the other columns do not change between those rows.
                    .CommandText = "select distinct(cl.clientid), clientname,clientaddress,clientnumber from clients cl,clientcredits cd where cl.clientid = cd.clientid and credit > 0 order by clientname asc"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("ClientId"), mdr("clientname"), mdr("clientaddress"), , , , , , mdr("clientnumber"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This procedure returns columns already named name, address, city and so on. All eight values
    ''' are passed without NULL checks, so each must hold a value. On error the message is shown and
    ''' the code falls through to Return Nothing.
    ''' </summary>
    Public Function selectpackageclient() As ArrayList
        Dim mdr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclient"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim a_supplier As New supplier(mdr("ClientId"), mdr("name"), mdr("address"), mdr("city"), mdr("email"), mdr("phone"), mdr("fax"), mdr("country"))
                        list.Add(a_supplier)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same field handling as addsupplier, with upper-cased name, address and city. It adds
    ''' psupplierid so the editsupplier procedure knows which row to change, so the id must be set.
    ''' </summary>
    Public Function editsupplier() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editsupplier"
                    .Parameters.AddWithValue("psupplierid", supplierid)
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pType", Type)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The description is sent as a procedure parameter. Each match gives an object with only id
    ''' and name.
    ''' </summary>
    Public Function selectclientbyprojectDescription(ByVal hseprojectDescription As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientsbyprojectDescription"
                    .Parameters.AddWithValue("pprojectDescription", hseprojectDescription)
                    Dim list As New ArrayList
                    Dim mdr As MySqlDataReader = .ExecuteReader
                    While mdr.Read
                        Dim s_client As New supplier(mdr("clientid"), mdr("clientname"))
                        list.Add(s_client)
                    End While
                    mdr.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function searchclientbyHseBoL(ByVal sql As String) As ArrayList
        'this sub select clients by hblno 
        ' the sub selects clients for the given hblno
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim totalsql = ""
                    Dim strSearch = ""
                    Dim AND_ As String = ""
                    Dim pfields() = {"houseprojectDescription"}
                    Dim allwords() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    For Each word As String In allwords
                        strSearch &= AND_
                        AND_ = ""
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        For Each field As String In pfields
                            strSearch &= AND_
                            strSearch &= field & " like @word" & wordIndex
                            AND_ = " or "
                        Next
                        AND_ = ") or ("
                        wordIndex += 1
                    Next

                    ' The joins link norrarixs rows to packages by norrarixid, and packages to
                    ' clients by clientid. DISTINCT over the whole row (name and id) lists a
                    ' client once however many packages match.
                    strSearch = "select distinct(cl.clientname), cl.clientid from norrarixs oh, packages pkg, clients cl where oh.norrarixid = pkg.norrarixid and cl.clientid = pkg.clientid and ((" & strSearch & "))"

                    .CommandText = strSearch
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim mcd As MySqlDataReader = .ExecuteReader

                    While mcd.Read
                        Dim a_supplier As New supplier(mcd("ClientId"), mcd("clientname"))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectclientbyid(ByVal sid As Integer) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' CommandType is set to StoredProcedure here and changed to Text on the next
                    ' line before execution, so the string runs as plain SQL.
                    .CommandText = "select * from clients where clientid = " & sid
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim mcd As MySqlDataReader = .ExecuteReader
                    While mcd.Read
                        ' Uses the same column mapping and NULL handling as searchclient. The id
                        ' is an Integer, so the where clause stays numeric.
                        Dim a_supplier As New supplier(mcd("ClientId"), mcd("clientname"), mcd("clientaddress"), mcd("clientcity"), IIf(mcd("clientemail") Is DBNull.Value, " ", mcd("clientemail")), mcd("clientphone"), IIf(mcd("clientfax") Is DBNull.Value, " ", mcd("clientfax")), mcd("clientcountry"), IIf(mcd("clientnumber") Is DBNull.Value, "", mcd("clientnumber")))
                        list.Add(a_supplier)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 after the deletesupplier procedure runs. A MySqlException ends with no Return and
    ''' gives the default 0, as does connect() returning False. Other exceptions return 0
    ''' explicitly.
    ''' </summary>
    Public Function deletesupplier() As Integer
        Dim cm As New MySqlCommand
        Try

            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletesupplier"
                    .Parameters.AddWithValue("psupplierid", supplierid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' 1451 is MySQL's foreign key error for deleting a parent row that other rows still
            ' reference; any other MySqlException number shows its message and still yields 0.
            If ex.Number = 1451 Then MsgBox("Client is linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete") Else MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends only the credit amount to the addcredit procedure; no id goes with it.
    ''' </summary>
    Public Function addcredit() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcredit"
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends credit as pamount, this object's id as pclientid and the caller's user id to the
    ''' addcustomerbalance procedure. If connect() returns False, the result is the default False.
    ''' </summary>
    Public Function addClientACBalance(ByVal userID As Short) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcustomerbalance"

                    .Parameters.AddWithValue("pamount", credit)
                    .Parameters.AddWithValue("pclientid", supplierid)
                    .Parameters.AddWithValue("puserid", userID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Procedure-based version of AddWHTClient. Unlike that method, it shows the error message
    ''' before returning False.
    ''' </summary>
    Public Function InsertWithholdingTaxClient() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "InsertWithholdingTaxClient"
                    .Parameters.AddWithValue("pclientid", supplierid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    Public Function DeleteWithholdingTaxClient() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteWithholdingTaxClient"
                    .Parameters.AddWithValue("pclientid", supplierid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the clientid found in with_holdingtaxclients, or 0 when there is no row or an error
    ''' occurs. A non-zero result always equals this object's id.
    ''' </summary>
    Public Function SelectWithholdingTaxClient() As Integer
        Dim cm As New MySqlCommand
        Dim wht As Integer
        Dim mrd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select clientid from with_holdingtaxclients where clientid = " & supplierid
                    mrd = .ExecuteReader
                    While mrd.Read
                        wht = mrd("clientId")
                    End While
                    mrd.Close()
                    Return wht
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns the first row's balance, with NULL turned into 0. When no row exists, the loop body
    ''' never runs and Return Nothing gives the Decimal default of 0. A missing row, a NULL balance
    ''' and an error therefore all read as 0, and only the error shows a message.
    ''' </summary>
    Public Function selectClientACBalance() As Decimal
        Dim cm As New MySqlCommand
        Try

            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select clientbalance from clientcurrentbalance where clientid = " & supplierid
                    Dim mdr As MySqlDataReader = .ExecuteReader
                    While mdr.Read
                        ' IIf returns an Object, which the function converts to Decimal on return.
                        ' Both branches are evaluated, which is harmless here because each one
                        ' only reads the column.
                        Return IIf(mdr("clientbalance") Is DBNull.Value, 0, mdr("clientbalance"))
                    End While
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends this object's id and credit to the editcredit procedure. The caller needs to set both
    ''' first.
    ''' </summary>
    Public Function editcredit() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcredit"
                    .Parameters.AddWithValue("pclientid", supplierid)
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Awaits only the command execution; rows are then read with the synchronous Read. Each object
    ''' gets the supplier columns, with a NULL email or fax turned into a space, and SupplierType
    ''' passed as the eleventh argument. Client number and credit are skipped and keep their
    ''' defaults.
    ''' </summary>
    Public Async Function LoadSuppliers() As Task(Of ArrayList)
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandText = "selectsuppliers"
                    .CommandType = CommandType.StoredProcedure
                    Dim list As New ArrayList
                    Dim mcd As MySqlDataReader = Await .ExecuteReaderAsync
                    While mcd.Read
                        Dim Client_Prospect As New supplier(mcd("SupplierId"), mcd("Suppliername"), mcd("Supplieraddress"), mcd("Suppliercity"), IIf(mcd("Supplieremail") Is DBNull.Value, " ", mcd("Supplieremail")), mcd("Supplierphone"), IIf(mcd("Supplierfax") Is DBNull.Value, " ", mcd("Supplierfax")), mcd("Suppliercountry"), , , mcd("SupplierType"))
                        list.Add(Client_Prospect)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping and error handling as LoadSuppliers, but rows come from the
    ''' SelectSupplierBySuppliers procedure.
    ''' </summary>
    Public Async Function LoadSuppliersBySupplier() As Task(Of ArrayList)
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandText = "SelectSupplierBySuppliers"
                    .CommandType = CommandType.StoredProcedure
                    Dim list As New ArrayList
                    Dim mcd As MySqlDataReader = Await .ExecuteReaderAsync
                    While mcd.Read
                        Dim Client_Prospect As New supplier(mcd("SupplierId"), mcd("Suppliername"), mcd("Supplieraddress"), mcd("Suppliercity"), IIf(mcd("Supplieremail") Is DBNull.Value, " ", mcd("Supplieremail")), mcd("Supplierphone"), IIf(mcd("Supplierfax") Is DBNull.Value, " ", mcd("Supplierfax")), mcd("Suppliercountry"), , , mcd("SupplierType"))
                        list.Add(Client_Prospect)
                    End While
                    mcd.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
