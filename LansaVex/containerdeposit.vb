' Persists two kinds of records through MySQL stored procedures: contact people attached to a
' shipping agent, and container deposits attached to an ocean master record. Every database method
' follows the same pattern: call connect(), bind the shared connection _cn to a fresh
' MySqlCommand, pass parameters taken from the object's own properties, then close that connection
' in Finally. Callers must fill the linked objects first (myshippingagent, master, userdetail),
' because their ids are read inside the Try. Failures are turned into return values (False, 0 or
' Nothing), and most of them also show a message box.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable>
Public Class contactperson
    Private _contactpersonid As Integer
    ''' <summary>
    ''' Stores the value read and written through ShowInDoc. It is sent to the stored procedures as
    ''' pShowOnDoc.
    ''' </summary>
    Private _showOninvoice As Boolean
    Private _contactname, _contactposition, _contactNumber As String
    Private _shippingagent As shippingagent
    Public Property contactpersonid As Integer
        Get
            Return _contactpersonid
        End Get
        Set(value As Integer)
            _contactpersonid = value
        End Set
    End Property
    Public Property contactname As String
        Get
            Return _contactname
        End Get
        Set(value As String)
            _contactname = value
        End Set
    End Property
    Public Property contactposition As String
        Get
            Return _contactposition
        End Get
        Set(value As String)
            _contactposition = value
        End Set
    End Property
    Public Property contactNumber As String
        Get
            Return _contactNumber
        End Get
        Set(value As String)
            _contactNumber = value
        End Set
    End Property
    Public Property myshippingagent As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(value As shippingagent)
            _shippingagent = value
        End Set
    End Property
    Public Property ShowInDoc As Boolean
        Get
            Return _showOninvoice
        End Get
        Set(value As Boolean)
            _showOninvoice = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New contactperson() gives id 0, empty strings, no agent and
    ''' False. The select methods below rely on this and pass only the columns they read.
    ''' </summary>
    Public Sub New(Optional pcontactpersonid As Integer = 0, Optional pcontactname As String = "", Optional pcontactposition As String = "", Optional pcontactNumber As String = "", Optional pshippingagent As shippingagent = Nothing, Optional pshowOnDoc As Boolean = False)

        _contactpersonid = pcontactpersonid
        _contactname = pcontactname
        _contactposition = pcontactposition
        _contactNumber = pcontactNumber


        _shippingagent = pshippingagent
        _showOninvoice = pshowOnDoc
    End Sub
    ''' <summary>
    ''' Inserts a new contact with all of its fields. It returns True once the procedure runs and
    ''' False if it throws. If connect() is not True, nothing runs and the function ends with
    ''' Boolean's default, False.
    ''' </summary>
    Public Function addcontactperson() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcontactperson"
                    .Parameters.AddWithValue("pcontactname", contactname)
                    .Parameters.AddWithValue("pcontactposition", contactposition)
                    .Parameters.AddWithValue("pcontactNumber", contactNumber)
                    ' Throws NullReferenceException when myshippingagent is Nothing. The Catch
                    ' turns that into a message box and False.
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pShowOnDoc", ShowInDoc)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs even after the Return above, so the connection is closed on success and on
            ' failure alike.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Inserts a contact from only the name, agent id and flag, and returns the new contactpersonid
    ''' that the procedure selects back. If no row comes back, lastinsertid stays 0, the same value
    ''' returned on error, so 0 means "no id".
    ''' </summary>
    Public Function addcontactpersonRet() As Integer
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Dim lastinsertid As Integer
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcontactpersonRet"
                    ' The name is upper-cased before saving here, unlike in addcontactperson and
                    ' editcontactperson.
                    .Parameters.AddWithValue("pcontactname", contactname.ToUpper)
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pShowOnDoc", ShowInDoc)
                    rd = .ExecuteReader()
                    ' If several rows come back, each overwrites lastinsertid, so the last row's
                    ' id wins.
                    While rd.Read()
                        lastinsertid = rd("contactpersonid")
                    End While
                    rd.Close()
                    Return lastinsertid
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        cms.Cancel()
    End Function

    ''' <summary>
    ''' Updates the row whose id is contactpersonid with every current property value. The object
    ''' must therefore have been loaded or given a real id first.
    ''' </summary>
    Public Function editcontactperson() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcontactperson"
                    .Parameters.AddWithValue("pcontactpersonid", contactpersonid)
                    .Parameters.AddWithValue("pcontactname", contactname)
                    .Parameters.AddWithValue("pcontactposition", contactposition)
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pcontactNumber", contactNumber)
                    .Parameters.AddWithValue("pShowOnDoc", ShowInDoc)
                    .ExecuteNonQuery()
                    cmd.Dispose()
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
        cmd.Cancel()
    End Function

    Public Function searchshippingagent(sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' Each word starts with and1 and each column starts with or1. Both are empty
                    ' for the first item and set after it, so no separator leads the clause.
                    Dim and1 As String = ""
                    Dim or1 As String = ""
                    Dim query As String = ""
                    ' Tests inside one word's group are joined by " or ", so adding a column here
                    ' lets each word match in any listed column.
                    Dim fields As String() = {"contactname"}
                    Dim i As Integer = 0
                    ' Each space-separated word gets its own numbered parameter (@p0, @p1, ...),
                    ' so user text never goes into the SQL string. Extra spaces are dropped;
                    ' only a blank search keeps one empty word, and its pattern "%%" matches any
                    ' non-null value.
                    For Each x In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        query = query + and1
                        or1 = ""
                        For Each y In fields
                            query = query + or1 + y + " like @p" & i
                            or1 = " or "

                        Next
                        .Parameters.AddWithValue("@p" & i, "%" & x & "%")
                        i += 1
                        ' Closes one word's group and opens the next. The outer "((" and "))"
                        ' added below balance the first and last groups.
                        and1 = ") or ("
                    Next
                    query = "select * from shippingagents where ((" & query & "))"
                    .CommandText = query
                    .CommandType = CommandType.Text
                    Dim contacts As New ArrayList
                    Dim rd = .ExecuteReader
                    While rd.Read
                        ' CInt and CStr throw on a DBNull column. One NULL therefore aborts the
                        ' whole search, and the Catch returns Nothing rather than a partial list.
                        ' ShowInDoc is left at its default, False.
                        Dim mcontact As New contactperson(CInt(rd("contactpersonid")), CStr(rd("contactname")), CStr(rd("contactposition")), CStr(rd("contactNumber")), New shippingagent(rd("shippingagentid")))
                        contacts.Add(mcontact)
                    End While
                    rd.Close()
                    Return contacts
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
    ''' Lists the contacts of myshippingagent. It returns an ArrayList of contactperson (empty when
    ''' there are none), or Nothing on error or when connect() is not True.
    ''' </summary>
    Public Function selectcontactperson() As ArrayList
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcontactpersons"
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    rd = .ExecuteReader

                    Dim paymentlist As New ArrayList
                    While rd.Read
                        ' The columns are passed without explicit conversion, so they are
                        ' converted late-bound to the constructor's parameter types. The document
                        ' flag is not read and is always set to False.
                        Dim mcontact As New contactperson(rd("contactpersonid"), rd("contactname"), rd("contactposition"), rd("contactNumber"), New shippingagent(rd("shippingagentid")), False)
                        paymentlist.Add(mcontact)
                    End While
                    rd.Close()
                    Return paymentlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the row whose id is contactpersonid. It returns 1 on success and 0 on error; when
    ''' connect() is not True it also ends with Integer's default, 0.
    ''' </summary>
    Public Function deletecontactperson() As Integer
        Dim cmp As New MySqlCommand

        Try
            If connect() = True Then
                With cmp
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecontactperson"
                    .Parameters.AddWithValue("pcontactpersonid", contactpersonid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmp.Connection IsNot Nothing Then cmp.Connection.Close()
            cmp.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists a supplier's contacts. The rows are shaped like agent contacts, but the clientid
    ''' column goes into the shippingagent slot, so myshippingagent.shippingagentid holds that id
    ''' for these objects.
    ''' </summary>
    Public Function selectSuplliercontactperson(supplier As supplier) As ArrayList
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectsuppliercontactpersons"
                    .Parameters.AddWithValue("psupplierID", supplier.supplierid)
                    rd = .ExecuteReader

                    Dim paymentlist As New ArrayList
                    While rd.Read
                        Dim mcontact As New contactperson(rd("contactpersonid"), rd("contactname"), rd("contactposition"), rd("contactNumber"), New shippingagent(rd("clientid")), False)
                        paymentlist.Add(mcontact)
                    End While
                    rd.Close()
                    Return paymentlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        Return Nothing
    End Function
End Class
<Serializable>
Public Class containerdeposit
    Private _creditpaymentid As Integer
    Private _user As User
    Private _amountpaid As Decimal
    Private _datepaid As Date
    Private _master As OceanMaster
    Private _clientcharges As Decimal
    Public Property creditpaymentid As Integer
        Get
            Return _creditpaymentid
        End Get
        Set(value As Integer)
            _creditpaymentid = value
        End Set
    End Property
    Public Property amountpaid As Decimal
        Get
            Return _amountpaid
        End Get
        Set(value As Decimal)
            _amountpaid = value
        End Set
    End Property
    Public Property datepaid As Date
        Get
            Return _datepaid
        End Get
        Set(value As Date)
            _datepaid = value
        End Set
    End Property
    Public Property userdetail As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property master As OceanMaster
        Get
            Return _master
        End Get
        Set(value As OceanMaster)
            _master = value
        End Set
    End Property

    ''' <summary>
    ''' When pdatepaid is omitted, datepaid holds Date's default value and not the current date.
    ''' Callers of add_depositPayment should set it.
    ''' </summary>
    Public Sub New(Optional pcreditpaymentid As Integer = 0, Optional pamountpaid As Decimal = 0, Optional pdatepaid As Date = Nothing, Optional puser As User = Nothing, Optional pmaster As OceanMaster = Nothing)
        _creditpaymentid = pcreditpaymentid
        _datepaid = pdatepaid
        _user = puser
        _amountpaid = pamountpaid
        _master = pmaster
    End Sub
    ''' <summary>
    ''' Inserts a deposit for master.oceanmasterid with datepaid, amountpaid and userdetail.userid.
    ''' Both master and userdetail must be set, or the Catch shows the error and returns False.
    ''' creditpaymentid is not sent.
    ''' </summary>
    Public Function add_depositPayment() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcontainerdeposit"
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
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
        Return False
    End Function
    ''' <summary>
    ''' Sets a client's credit from the two arguments alone; none of this object's fields are used.
    ''' Errors return False without a message.
    ''' </summary>
    Public Function editclientcredit(vcredit As Decimal, vclientid As Integer) As Boolean
        Dim cmp As New MySqlCommand

        Try

            If connect() = True Then
                With cmp
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If


        Catch ex As Exception
            Return False
        Finally
            If cmp.Connection IsNot Nothing Then cmp.Connection.Close()
            cmp.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Deletes by master id alone, so it needs only master to be set. Errors return False silently,
    ''' and when connect() is not True the function ends with False as well.
    ''' </summary>
    Public Function deletedeposit() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecontainerdeposit"
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the amount and user of the deposit for master.oceanmasterid. datepaid is not sent,
    ''' so the stored date is not changed by this call. Errors return False silently.
    ''' </summary>
    Public Function editclientcreditpayment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcreditpayment"
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists every deposit with its master, agent name, container number and the entering user's
    ''' full name. Each row builds a partial OceanMaster holding only the master id, agent,
    ''' container number and a fixed "Expected" argument, with the other positions left as Nothing,
    ''' "" or 0.
    ''' </summary>
    Public Function selectcontainerdeposit() As ArrayList
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcontainerdeposit"
                    rd = .ExecuteReader

                    Dim paymentlist As New ArrayList
                    Dim containerdeposits As containerdeposit
                    While rd.Read
                        ' Nothing here guards against DBNull, so a NULL deposit, date or name
                        ' makes CDec, CDate or CStr throw. The Catch has no Return, so control
                        ' falls to Return Nothing after the message box.
                        containerdeposits = New containerdeposit(0, CDec(rd("deposit")), CDate(rd("depositdate")), New User(0, CStr(rd("Fullname"))), New OceanMaster(CInt(rd("masterid")), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, New shippingagent(0, CStr(rd("shippingagentname"))), Nothing, "Expected", Nothing, Nothing, CStr(rd("Containernumber"))))
                        paymentlist.Add(containerdeposits)
                    End While
                    rd.Close()
                    Return paymentlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as the parameterless overload, but for one master id. Each NULL column is
    ''' replaced with a default: deposit 0, today's date, and "" for names and the container number.
    ''' </summary>
    Public Function selectcontainerdeposit(pmasterid As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcontainerdepositonly"
                    .Parameters.AddWithValue("pmasterid", pmasterid)
                    rd = .ExecuteReader

                    Dim paymentlist As New ArrayList
                    Dim containerdeposits As containerdeposit
                    While rd.Read
                        ' IIf evaluates both branches, which is harmless here because reading
                        ' rd(...) returns DBNull rather than throwing. For example, a NULL deposit
                        ' gives IIf(True, 0, DBNull) = 0, and CDec makes that 0D.
                        containerdeposits = New containerdeposit(0, CDec(IIf(rd("deposit") Is DBNull.Value, 0, rd("deposit"))), CDate(IIf(rd("depositdate") Is DBNull.Value, Now.Date, rd("depositdate"))), New User(0, CStr(IIf(rd("Fullname") Is DBNull.Value, "", rd("Fullname")))), New OceanMaster(CInt(IIf(rd("masterid") Is DBNull.Value, 0, rd("masterid"))), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, New shippingagent(0, CStr(IIf(rd("shippingagentname") Is DBNull.Value, "", rd("shippingagentname")))), Nothing, "Expected", Nothing, Nothing, CStr(IIf(rd("Containernumber") Is DBNull.Value, "", rd("Containernumber")))))
                        paymentlist.Add(containerdeposits)
                    End While
                    rd.Close()
                    Return paymentlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns only the deposit amount for the given master, with date, user and master all left as
    ''' Nothing. A NULL deposit becomes 0, and if several rows come back the last one wins.
    ''' </summary>
    Public Function forwardercontainerdeposit(pmasterid As Integer) As containerdeposit
        Dim rd As MySqlDataReader
        Dim cms As New MySqlCommand
        Try
            If connect() = True Then
                With cms
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "forwardercontainerdeposit"
                    .Parameters.AddWithValue("pmasterid", pmasterid)
                    rd = .ExecuteReader
                    Dim containerdeposits As containerdeposit = Nothing
                    While rd.Read
                        containerdeposits = New containerdeposit(0, CDec(IIf(rd("deposit") Is DBNull.Value, 0, rd("deposit"))), Nothing, Nothing, Nothing)
                    End While
                    ' Stays Nothing when the procedure returns no rows, so callers must check for
                    ' Nothing before reading amountpaid.
                    Return containerdeposits
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cms.Connection IsNot Nothing Then cms.Connection.Close()
            cms.Dispose()
        End Try
        ' Reached when connect() is not True or after an error has been shown, so Nothing means
        ' both "no row" and "failed".
        Return Nothing
    End Function
End Class
