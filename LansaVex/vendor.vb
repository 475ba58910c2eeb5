' Holds one vendor's details and moves vendors between the application and a MySQL database. Each
' data method calls connect(), points a new MySqlCommand at the shared _cn connection, and runs
' either a named stored procedure or a text query. Write methods send the current instance's
' properties as parameters. Read methods turn each returned row into a new vendor through the
' constructor, filling only the columns that query supplies, and collect the results in an
' ArrayList. Every method catches its own exceptions, shows a message box or stays silent, returns
' False, 0 or Nothing, and closes the connection in Finally.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marked serializable, so the nine private fields below travel with an instance when it is
''' serialized by .NET serialization.
''' </summary>
<Serializable>
Public Class vendor
    ''' <summary>
    ''' Key sent by editvendor, deletevendor and editcredit, so it must hold a stored vendor's id
    ''' before those calls. It is 0 when the constructor gets no id.
    ''' </summary>
    Private _vendorid As Integer
    Private _name As String
    Private _address As String
    Private _city As String
    Private _email As String
    Private _phone As String
    Private _fax As String
    Private _description As String
    Private _country As String

    Public Property Vendorid() As Integer
        Get
            Return _vendorid
        End Get
        Set(ByVal value As Integer)
            _vendorid = value
        End Set
    End Property

    Public Property Address As String
        Get
            Return _address
        End Get
        Set(value As String)
            _address = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property

    Public Property City As String
        Get
            Return _city
        End Get
        Set(value As String)
            _city = value
        End Set
    End Property

    Public Property Email As String
        Get
            Return _email
        End Get
        Set(value As String)
            _email = value
        End Set
    End Property

    Public Property Phone As String
        Get
            Return _phone
        End Get
        Set(value As String)
            _phone = value
        End Set
    End Property

    Public Property Fax As String
        Get
            Return _fax
        End Get
        Set(value As String)
            _fax = value
        End Set
    End Property

    Public Property Description As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
        End Set
    End Property

    Public Property Country As String
        Get
            Return _country
        End Get
        Set(value As String)
            _country = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so readers that fetch only a few columns can pass just those.
    ''' Omitted strings become "" and an omitted id becomes 0, because Nothing for an Integer is 0.
    ''' Readers pass Object values from the data reader, which are converted implicitly. A DBNull
    ''' column cannot convert to String or Integer, so such a row throws and ends in the calling
    ''' method's Catch.
    ''' </summary>
    Public Sub New(Optional pvendorid As Integer = Nothing, Optional pname As String = "", Optional paddress As String = "", Optional pcity As String = "", Optional pemail As String = "", Optional pphone As String = "", Optional pfax As String = "", Optional pdescription As String = "", Optional pcountry As String = "")
        Vendorid = pvendorid
        Name = pname
        Address = paddress
        City = pcity
        Email = pemail
        Phone = pphone
        Fax = pfax
        Description = pdescription
        Country = pcountry
    End Sub

    ''' <summary>
    ''' Inserts this vendor through the addvendor procedure. No id is sent. Name and Description are
    ''' upper-cased before sending, and the other fields go as entered. Returns True after the
    ''' command runs and False after an exception. If connect() fails, no Return is reached, so the
    ''' Boolean default False comes back.
    ''' </summary>
    Function addvendor() As Boolean
        'Adds a new vendor
        Dim mcd As New MySqlCommand
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
            With mcd
                ' Setting Connection here is what lets Finally close it. When connect() fails,
                ' Connection stays Nothing, and the IsNot Nothing test in Finally avoids a null
                ' reference.
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "addvendor"
                ' AddWithValue binds by name, so each name must match a parameter of the stored
                ' procedure. If Name were set to Nothing, ToUpper would throw, and the Catch would
                ' show the message and return False.
                .Parameters.AddWithValue("pname", Name.ToUpper)
                .Parameters.AddWithValue("paddress", Address)
                .Parameters.AddWithValue("pcity", City)
                .Parameters.AddWithValue("pemail", Email)
                .Parameters.AddWithValue("pphone", Phone)
                .Parameters.AddWithValue("pfax", Fax)
                    .Parameters.AddWithValue("pdescription", Description.ToUpper)
                    .Parameters.AddWithValue("pcountry", Country)

                    .ExecuteNonQuery()
                    Return True
            End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so the shared connection is closed before the
            ' caller gets the result.
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The argument is plain search text, not SQL. The text is split into words, and a row matches
    ''' when any word occurs anywhere in vendorname, description or vendorcountry. Returns full
    ''' vendor objects, an empty list when nothing matches, and Nothing when connect() fails or
    ''' anything throws.
    ''' </summary>
    Function searchvendor(sql As String) As ArrayList
        'searches vendors by name, description and country
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    Dim joinletter As String = ""
                    Dim logicOperator As String = ""
                    Dim searchCommand As String = ""


                    ' Each word is tested against these three columns. A column added here joins
                    ' every word's OR group automatically.
                    Dim tablecolumns As String() =
                        {"vendorname",
                         "description",
                         "vendorcountry"
                    }

                    ' Splits on single spaces only. Two spaces in a row produce an empty word,
                    ' whose pattern "%%" matches every non-null value. An empty input gives one
                    ' empty word, so every such row is returned.
                    Dim words As String() = sql.Split(New Char() {CChar(" ")})

                    Dim wordIndex As Integer = 0
                    For Each word As String In words
                        searchCommand &= joinletter
                        logicOperator = ""
                        ' Each word is bound as its own numbered parameter, so the word's text
                        ' never becomes part of the SQL string. The % on both sides makes LIKE a
                        ' contains-test. Any % or _ typed inside a word keeps its LIKE wildcard
                        ' meaning.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        For Each col As String In tablecolumns
                            ' logicOperator is reset to "" for each word and becomes " or " after
                            ' the first column. This places OR only between the three tests of one
                            ' word.
                            searchCommand &= logicOperator
                            searchCommand = searchCommand & col & " like @word" & wordIndex
                            logicOperator = " or "
                        Next
                        ' joinletter starts empty, so the group separator is written only before
                        ' the second and later words. It closes one group and opens the next.
                        joinletter = ") or ("
                        wordIndex += 1
                    Next
                    ' Example: "steel usa" gives @word0 = "%steel%" and @word1 = "%usa%", and the
                    ' query becomes "select * from vendors where ((vendorname like @word0 or
                    ' description like @word0 or vendorcountry like @word0) or (vendorname like
                    ' @word1 or description like @word1 or vendorcountry like @word1))".
                    searchCommand = "select * from vendors where ((" & searchCommand & "))"
                        .CommandText = searchCommand

                        .CommandType = CommandType.Text

                        Dim objlist As New ArrayList

                        odr = .ExecuteReader

                    While odr.Read
                        ' All nine columns are copied, so these results can be edited or deleted
                        ' as they are.
                        Dim bill As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"), odr("vendorcity"), odr("vendoremail"), odr("vendorphone"), odr("vendorfax"), odr("description"), odr("vendorcountry"))
                        objlist.Add(bill)
                    End While
                    odr.Close()

                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        ' Reached only when connect() failed or an exception was swallowed. Callers must tell this
        ' Nothing apart from an empty list.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns every row of vendors with all nine fields. The result is Nothing, without any
    ''' message, on failure.
    ''' </summary>
    Public Function selectvendor() As ArrayList
        Dim odr As MySqlDataReader
        'gets all vendors
        Dim mcd As New MySqlCommand
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from vendors"
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"), odr("vendorcity"), odr("vendoremail"), odr("vendorphone"), odr("vendorfax"), odr("description"), odr("vendorcountry"))
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The selectShippers procedure must return the same nine column names as the vendors table,
    ''' because each one is read by name. A missing column throws, and the method returns Nothing
    ''' silently.
    ''' </summary>
    Function selectshippers() As ArrayList
        'gets all shippers
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShippers"
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"), odr("vendorcity"), odr("vendoremail"), odr("vendorphone"), odr("vendorfax"), odr("description"), odr("vendorcountry"))
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as selectshippers, but from the selectVendorsAgency procedure. It also
    ''' returns Nothing silently on failure.
    ''' </summary>
    Function selectVendorsAgency() As ArrayList
        'gets the agency vendors
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVendorsAgency"
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"), odr("vendorcity"), odr("vendoremail"), odr("vendorphone"), odr("vendorfax"), odr("description"), odr("vendorcountry"))
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the stored vendor whose id is Vendorid, sending every field. Only Name is
    ''' upper-cased here, while addvendor also upper-cases Description. Returns True on success,
    ''' False after an exception, and the default False when connect() fails.
    ''' </summary>
    Function editvendor() As Boolean
        'Edits a vendor
        Dim mcd As New MySqlCommand
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvendor"
                    .Parameters.AddWithValue("pvendorid", Vendorid)
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("pcity", City)
                    .Parameters.AddWithValue("pemail", Email)
                    .Parameters.AddWithValue("pphone", Phone)
                    .Parameters.AddWithValue("pfax", Fax)
                    .Parameters.AddWithValue("pdescription", Description)
                    .Parameters.AddWithValue("pcountry", Country)
                    .Parameters.AddWithValue("paddress", Address)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Builds vendors with id, name, address and phone only. The skipped positional arguments take
    ''' the constructor defaults, so city, email, fax, description and country come back as "".
    ''' </summary>
    Function selectShippers4payment() As ArrayList
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShippersforpayment"
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"), , , odr("vendorphone"), , , )
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Looks up one vendor by id. Because sid is an Integer, only digits are concatenated into the
    ''' text. Returns on the first row with id, name and address filled and the rest "". Returns
    ''' Nothing when no row matches, connect() fails or an exception occurs.
    ''' </summary>
    Function selectvendorbyid(ByVal sid As Integer) As vendor
        'gets a vendor by its id
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "select * from vendors where vendorid = " & sid

                    ' This later assignment overrides the StoredProcedure setting above, so the
                    ' command runs as plain SQL text.
                    .CommandType = CommandType.Text

                    Dim objlist As New ArrayList

                    odr = .ExecuteReader

                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"), odr("vendoraddress"))
                        ' Returning inside the loop skips the reader Close below. Finally still
                        ' closes the connection, which also ends the open reader.
                        Return ven
                    End While
                    odr.Close()
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The vendors come back with id and name only, for choosing a payee. Failures show a message
    ''' and return Nothing.
    ''' </summary>
    Function selectvendors4payment() As ArrayList
        'gets the vendors for payment
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendors4payment"
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"))
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Removes the vendor whose id is Vendorid. Returns 1 after the command runs. Every failure
    ''' path, and a failed connect(), returns the Integer default 0.
    ''' </summary>
    Function deletevendor() As Integer
        'deletes a vendor
        Dim mcd As New MySqlCommand
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevendor"
                    .Parameters.AddWithValue("pvendorid", Vendorid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch MyEx As MySqlException
            ' MySQL error 1451 means a foreign key still references this row. Here it is reported
            ' as the vendor being tied to a consolidation.
            If MyEx.Number = 1451 Then
                MsgBox("Agent linked to a consolidation", vbCritical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The single character is sent as pvendortype to choose which vendors the procedure lists.
    ''' Each result holds only id and name.
    ''' </summary>
    Function selectexpensevendor(ByVal vt As Char) As ArrayList
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensevendor"
                    .Parameters.AddWithValue("pvendortype", vt)
                    Dim objlist As New ArrayList
                    odr = .ExecuteReader
                    While odr.Read
                        Dim ven As New vendor(odr("vendorid"), odr("vendorname"))
                        objlist.Add(ven)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Both dates are passed unchanged as pdate1 and pdate2. How the range is bounded is up to the
    ''' procedure. Failures show a message and fall through to Return Nothing.
    ''' </summary>
    Public Function selectprojectshipperETA(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        'selects projects shippers with the arrival eta between dates
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader

        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyETAPeriod"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim agnt As New vendor(odr("vendorid"), odr("vendorname"))
                        objlist.Add(agnt)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mcd.Parameters.Clear()
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the container number as pContNo and returns the matching shippers with id and name
    ''' only.
    ''' </summary>
    Public Function selectprojectshipperContainerNo(ByVal containernumber As String) As ArrayList
        'selects projects shippers by container number
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyContainerNo"
                    .Parameters.AddWithValue("pContNo", containernumber)
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim agnt As New vendor(odr("vendorid"), odr("vendorname"))
                        objlist.Add(agnt)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The text argument is bound as pprojectDescription. Results hold id and name only, and
    ''' Nothing comes back after a shown error.
    ''' </summary>
    Public Function selectprojectshipperbyBL(ByVal projectDescription As String) As ArrayList
        'selects projects shippers by bill of lading
        Dim mcd As New MySqlCommand
        Dim odr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyBL"
                    .Parameters.AddWithValue("pprojectDescription", projectDescription)
                    odr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While odr.Read
                        Dim agnt As New vendor(odr("vendorid"), odr("vendorname"))
                        objlist.Add(agnt)
                    End While
                    odr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls addshippercredit with the amount as its only parameter. No vendor id from this
    ''' instance is sent. Returns False after an exception or when connect() fails.
    ''' </summary>
    Public Function addcredit(ByVal credit As Decimal) As Boolean
        'adds a shipper credit.Returns false if unsuccessful
        Dim mcd As New MySqlCommand
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippercredit"
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends Vendorid as pshipperid together with the new amount, so Vendorid must be set first.
    ''' </summary>
    Public Function editcredit(ByVal credit As Decimal) As Boolean
        'edits a shipper credit.Returns false if unsuccessful
        Dim mcd As New MySqlCommand
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcredit"
                    .Parameters.AddWithValue("pshipperid", Vendorid)
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the raw credit values, one ArrayList element per row, as the reader's Objects rather
    ''' than vendor instances. pcid is matched to shipperid and phseid to projectid. Both are
    ''' Integers concatenated into the text. The list is empty when no row matches, and the result
    ''' is Nothing on failure.
    ''' </summary>
    Public Function selectshippercredits(ByVal pcid As Integer, ByVal phseid As Integer) As ArrayList
        Dim mcd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' "credit credit" aliases the column to its own name, which is the name read
                    ' by dr("credit") below.
                    .CommandText = "select credit credit from shippercredits where shipperid = " & pcid & " and projectid = " & phseid
                    dr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While dr.Read
                        objlist.Add(dr("credit"))
                    End While
                    dr.Close()
                    ' The connection is closed here and again in Finally. Closing a connection
                    ' that is already closed does nothing.
                    .Connection.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
            If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
            mcd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Joins vendors to shippercredits on vendorid and keeps vendors with any credit row above 0,
    ''' sorted by name. DISTINCT applies to the whole selected row, so a vendor with several
    ''' positive credits appears once. Each result carries id, name and address.
    ''' </summary>
    Public Function selectShipper4refund() As ArrayList
        'selects all agents with credit
        Dim mcd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With mcd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select distinct(cl.vendorid), vendorname,vendoraddress from vendors cl,shippercredits cd where cl.vendorid = cd.vendorid and credit > 0 order by vendorname asc"
                    dr = .ExecuteReader
                    Dim objlist As New ArrayList
                    While dr.Read
                        Dim cli As New vendor(dr("vendorId"), dr("vendorname"), dr("vendoraddress"))
                        objlist.Add(cli)
                    End While
                    dr.Close()
                    Return objlist
                End With
            End If
        Catch ex As Exception
        Finally
                ' As elsewhere, Connection is set only inside the connect() branch, so this guard
                ' skips Close when connect() failed.
                If mcd.Connection IsNot Nothing Then mcd.Connection.Close()
                mcd.Dispose()

        End Try
        Return Nothing
    End Function
End Class
