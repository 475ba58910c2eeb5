' Stores package shortage records in MySQL and reads them back. Each instance holds one shortage,
' linked to a package, a user and a norrarix object. Write methods take their values from the
' instance's fields, or from their arguments, and pass them as named parameters to stored
' procedures. Read methods build new packageshortage objects from reader rows, fill only the
' columns the query returns and pass fixed placeholder values for the rest. Every database method
' calls connect() first, attaches _cn to its command and closes that connection again in Finally,
' so each call opens and closes it on its own.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' Binary serialization of an instance also serializes the referenced package, User and norrarix
''' objects, so those types must be serializable too when a populated instance is serialized.
''' </summary>
<Serializable()>
Public Class packageshortage
    ''' <summary>
    ''' Key of the shortage row; editpackageShortage and deletepackageShortage use it to pick the
    ''' row. The read methods set it from the row, except the totals and credit readers, which leave
    ''' it 0.
    ''' </summary>
    Private _packageShortageid As Integer
    Public Property packageShortageid() As Integer
        Get
            Return Me._packageShortageid
        End Get
        Set(ByVal value As Integer)
            Me._packageShortageid = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the shortage count for a record, but the total readers and selectclientcredits reuse
    ''' this field to carry an aggregate total or a credit amount.
    ''' </summary>
    Private _Shortage As Integer
    Public Property Shortage() As Integer
        Get
            Return Me._Shortage
        End Get
        Set(ByVal value As Integer)
            Me._Shortage = value
        End Set
    End Property
    Private _ShortageDate As Date
    Public Property ShortageDate() As Date
        Get
            Return Me._ShortageDate
        End Get
        Set(ByVal value As Date)
            Me._ShortageDate = value
        End Set
    End Property
    ''' <summary>
    ''' The save and lookup methods read only packageid from this object, so a package built with
    ''' just its id is enough for them.
    ''' </summary>
    Private _Package As package
    Public Property myPackage() As package
        Get
            Return Me._Package
        End Get
        Set(ByVal value As package)
            Me._Package = value
        End Set
    End Property
    ''' <summary>
    ''' Only userid is sent to the database; the readers build a User from the row's userid and
    ''' fixed values for every other argument.
    ''' </summary>
    Private _user As User
    Public Property userdetail() As User
        Get
            Return Me._user
        End Get
        Set(ByVal value As User)
            Me._user = value
        End Set
    End Property

    Private _Remarks As String
    Public Property Remarks() As String
        Get
            Return Me._Remarks
        End Get
        Set(ByVal value As String)
            Me._Remarks = value
        End Set
    End Property
    ''' <summary>
    ''' No method here sends or reads this field: add and edit leave it out, and every reader passes
    ''' Nothing, so it is only set through the constructor or the property.
    ''' </summary>
    Private _stamp As DateTime
    Public Property stamp() As DateTime
        Get
            Return Me._stamp
        End Get
        Set(ByVal value As DateTime)
            Me._stamp = value
        End Set
    End Property

    ''' <summary>
    ''' Only norrarixid is read, by addpackageShortage, editpackageShortage, selecttotalopenPackages
    ''' and the argument-free selecttotalNorraRixPackages.
    ''' </summary>
    Private _NorraRix As norrarix
    Public Property NorraRix() As norrarix
        Get
            Return Me._NorraRix
        End Get
        Set(ByVal value As norrarix)
            Me._NorraRix = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. Omitted dates become Date.MinValue, not a null, and omitted
    ''' references stay Nothing. An object built from defaults cannot be saved until myPackage,
    ''' userdetail and NorraRix are set.
    ''' </summary>
    Public Sub New(Optional ByVal ppackageShortageid As Integer = 0, Optional ByVal pShortage As Integer = 0, Optional ByVal pShortageDate As Date = Nothing, Optional ByVal pPackage As package = Nothing, Optional puser As User = Nothing, Optional ByVal pRemarks As String = "", Optional ByVal pstamp As Date = Nothing, Optional pNorraRix As norrarix = Nothing)
        Me._packageShortageid = ppackageShortageid
        Me._ShortageDate = pShortageDate
        Me._Package = pPackage
        Me._user = puser
        Me._Remarks = pRemarks
        Me._stamp = pstamp
        Me._Shortage = pShortage
        Me._NorraRix = pNorraRix
    End Sub

    ''' <summary>
    ''' Inserts through the addpackageShortage procedure. myPackage, userdetail and NorraRix must
    ''' be set. If one is Nothing, the exception is raised inside the Try, the message is shown and
    ''' False is returned.
    ''' </summary>
    Public Function addpackageShortage() As Boolean
        ' The command is created before the Try so the Finally block can dispose it on every path,
        ' including when connect() returns False.
        Dim cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, no message is shown and control falls through to the
            ' final Return False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpackageShortage"
                    ' Each parameter name must match a parameter of the stored procedure;
                    ' AddWithValue takes the parameter type from the .NET type of the value.
                    .Parameters.AddWithValue("pShortageid", Me.packageShortageid)
                    .Parameters.AddWithValue("pShortageDate", Me.ShortageDate)
                    .Parameters.AddWithValue("pShortage", Me.Shortage)
                    .Parameters.AddWithValue("pPackageID", Me.myPackage.packageid)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' cmd.Connection is still Nothing when connect() failed, so nothing is closed in that
            ' case.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists the shortages of one ocean house. Each entry fills only the package id, package type
    ''' and package count. Its user and NorraRix are Nothing, so they must be set before the entry
    ''' is passed to editpackageShortage.
    ''' </summary>
    Public Function selectNorraRixPackage(ByVal ohID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageShortages"
                    ' The ohID argument is bound to the pNorraRixid parameter; the instance's own
                    ' NorraRix is not used.
                    .Parameters.AddWithValue("pNorraRixid", ohID)
                    thisDataReader = .ExecuteReader
                    Dim thisArray = New ArrayList
                    Dim thisClass As packageshortage
                    Do While thisDataReader.Read
                        ' This reader takes the key from a column named ShortageID, while the
                        ' other readers use packageShortageid. Remarks is converted with CStr
                        ' without a DBNull check, so a NULL remark throws: the message is shown
                        ' and Nothing is returned instead of a partial list.
                        thisClass = New packageshortage(CInt(thisDataReader("ShortageID")), CInt(thisDataReader("Shortage")),
                                                        CDate(thisDataReader("ShortageDate")), New package(CInt(thisDataReader("PackageID")), Nothing, Nothing,
                                                        "", CStr(thisDataReader("PackageType")), "", CInt(thisDataReader("NoOfPkgs")), "", "",
                                                        0, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing,
                                                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, 0, 0, 0, Nothing, "", 0),
                                                        Nothing, CStr(thisDataReader("Remarks")), Nothing, Nothing)
                        thisArray.Add(thisClass)
                    Loop
                    ' The reader is closed before the return so that Finally can close the
                    ' connection it was reading from.
                    thisDataReader.Close()
                    Return thisArray
                End With
            End If
        Catch cex As Exception
            MsgBox(cex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or after an exception, so callers must handle
        ' Nothing as well as an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows for Me.myPackage.packageid, so myPackage must be set. The Catch is empty: any
    ''' error, including a Nothing myPackage, returns Nothing with no message, whereas a successful
    ''' query with no rows returns an empty list.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pPackageID", Me.myPackage.packageid)
                    thisDataReader = .ExecuteReader
                    Dim thisArray = New ArrayList
                    Dim thisClass As packageshortage
                    Do While thisDataReader.Read
                        ' Only the ids, Shortage, ShortageDate and Remarks come from the row. A
                        ' NULL Remarks becomes "" through IIf, and user and package get fixed
                        ' placeholder arguments around their ids.
                        thisClass = New packageshortage(CInt(thisDataReader("packageShortageid")), CInt(thisDataReader("Shortage")), CDate(thisDataReader("ShortageDate")), New package(CInt(thisDataReader("PackageID")), Nothing, Nothing, "", "", "", 0, "", "", decimal.Zero, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing,
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, 0, 0, 0, Nothing, "", 0),
                                                            New User(CInt(thisDataReader("userid")), "", "", "", "", Nothing, "",
                                                                     True, True, True, True, True, True,
                                                                     False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                                     True, True, False, True, True,
                                                                     False, False, False, False, False, False, False, False, False, False, False, False),
                                                            CStr(IIf(thisDataReader("Remarks") Is DBNull.Value, "", thisDataReader("Remarks"))), Nothing, Nothing)
                        thisArray.Add(thisClass)
                    Loop
                    thisDataReader.Close()
                    Return thisArray
                End With
            End If
        Catch cex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works from its arguments alone, not from instance fields. An exception gives False with no
    ''' message. If connect() returns False, execution reaches End Function without a Return, and
    ''' the function's default value, False, is returned.
    ''' </summary>
    Public Function editclientcredit(ByVal vcredit As Integer, ByVal vPackageID As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("pPackageID", vPackageID)
                    .Parameters.AddWithValue("pcredit", vcredit)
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
    ''' Updates the row chosen by packageShortageid with Remarks, Shortage and the ids of myPackage,
    ''' userdetail and NorraRix. ShortageDate and stamp are not passed. A Nothing reference throws
    ''' inside the Try and gives False, with no message.
    ''' </summary>
    Public Function editpackageShortage() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpackageShortage"
                    .Connection = _cn
                    .Parameters.AddWithValue("ppackageShortageid", Me.packageShortageid)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    .Parameters.AddWithValue("pPackageID", Me.myPackage.packageid)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pShortage", Me.Shortage)
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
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
    ''' Returns 1 on success. Return Nothing in an Integer function gives 0, so both an exception
    ''' (after its message) and a failed connect() give 0. Callers should test for 1.
    ''' </summary>
    Public Function deletepackageShortage() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepackageShortage"
                    .Connection = _cn
                    .Parameters.AddWithValue("ppackageShortageid", Me.packageShortageid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' month and year are passed to the procedure as strings without any checking or conversion
    ''' here, so their format is whatever selectPaymentList expects.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    thisDataReader = .ExecuteReader
                    Dim thisArray = New ArrayList
                    Dim thisClass As packageshortage
                    Do While thisDataReader.Read
                        ' Client columns fill the package arguments. A NULL clientnumber becomes 0
                        ' through IIf before CDec, but clientphone goes through CInt with no
                        ' check. A NULL or non-numeric phone therefore throws, the message is
                        ' shown, and Nothing is returned.
                        thisClass = New packageshortage(CInt(thisDataReader("packageShortageid")),
                                                        CInt(thisDataReader("Shortage")),
                                                        CDate(thisDataReader("ShortageDate")),
                                                        New package(CInt(thisDataReader("PackageID")),
                                                                    thisDataReader("clientname"),
                                                                    thisDataReader("clientaddress"),
                                                                    CStr(thisDataReader("clientcity")),
                                                                    "", "", CInt(thisDataReader("clientphone")), "", CStr(thisDataReader("clientcountry")),
                                                                    CDec(IIf(thisDataReader("clientnumber") Is DBNull.Value, 0, thisDataReader("clientnumber"))), "",
                                                                    Nothing, "", Nothing, Nothing,
                                                                    Nothing, Nothing, Nothing, 0, "", Nothing,
                                                                    Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0,
                                                                    decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, 0, 0, 0, Nothing, "", 0),
                                                        New User(CInt(thisDataReader("userid")), "", "", "", "", Nothing, "",
                                                                 True, True, True, True, True, True,
                                                                 False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                                 True, True, False, True, True,
                                                                 False, False, False, False, False, False, False, False, False, False, False, False),
                                                        CStr(IIf(thisDataReader("Remarks") Is DBNull.Value, "", thisDataReader("Remarks"))), Nothing, Nothing
                                                        )
                        thisArray.Add(thisClass)
                    Loop
                    thisDataReader.Close()
                    Return thisArray
                End With
            End If
        Catch cex As Exception
            ' After the message the method falls through to Return Nothing, so an error yields
            ' Nothing rather than the rows read so far.
            MsgBox(cex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the open package total for Me.NorraRix in the Shortage field of a new object; its
    ''' other fields are empty. NorraRix must be set.
    ''' </summary>
    Public Function selecttotalopenPackages() As packageshortage
        ' Each row replaces the previous object, so only the last row counts: rows with 5 then 7
        ' give Shortage 7. A row whose Shortage is NULL gives an object with Shortage 0, while no
        ' row at all gives Nothing.
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopenPackages"
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
                    thisDataReader = .ExecuteReader
                    Dim thisclass As packageshortage = Nothing
                    Do While thisDataReader.Read
                        thisclass = New packageshortage(0, CInt(IIf(thisDataReader("Shortage") Is DBNull.Value, 0, thisDataReader("Shortage"))), Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Loop
                    ' The reader is not closed here, but the Finally block still closes the
                    ' connection after this return.
                    Return thisclass
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open NorraRix Package")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same single-value pattern, but keyed by Me.myPackage.packageid instead of NorraRix, so
    ''' myPackage must be set. If it is Nothing, the exception shows its message and Nothing is
    ''' returned.
    ''' </summary>
    Public Function selecttotalopenPackages1() As packageshortage
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopenPackages1"
                    .Parameters.AddWithValue("pPackageID", Me.myPackage.packageid)
                    thisDataReader = .ExecuteReader
                    Dim thisclass As packageshortage = Nothing
                    Do While thisDataReader.Read
                        thisclass = New packageshortage(0, CInt(IIf(thisDataReader("Shortage") Is DBNull.Value, 0, thisDataReader("Shortage"))), Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Loop
                    Return thisclass
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open NorraRix Package1")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Total packages of Me.NorraRix. The overload below calls the same procedure with an id
    ''' passed in directly.
    ''' </summary>
    Public Function selecttotalNorraRixPackages() As packageshortage
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttotalNorraRixPackages"
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
                    thisDataReader = .ExecuteReader
                    Dim thisclass As packageshortage = Nothing
                    Do While thisDataReader.Read
                        thisclass = New packageshortage(0, CInt(IIf(thisDataReader("Shortage") Is DBNull.Value, 0, thisDataReader("Shortage"))), Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Loop
                    Return thisclass
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total NorraRix Package")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the same procedure the given id, so Me.NorraRix does not need to be set. A Shortage of
    ''' NULL still maps to 0, and a missing row still gives Nothing.
    ''' </summary>
    Public Function selecttotalNorraRixPackages(ByVal NorraRixID As Integer) As packageshortage
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttotalNorraRixPackages"
                    .Parameters.AddWithValue("pNorraRixid", NorraRixID)
                    thisDataReader = .ExecuteReader
                    Dim thisclass As packageshortage = Nothing
                    Do While thisDataReader.Read
                        thisclass = New packageshortage(0, CInt(IIf(thisDataReader("Shortage") Is DBNull.Value, 0, thisDataReader("Shortage"))), Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Loop
                    Return thisclass
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total NorraRix Package")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' masterID is bound to pmasterid. The result follows the same last-row, NULL-to-0,
    ''' no-row-to-Nothing rules as the other total readers.
    ''' </summary>
    Public Function selectMasterPackages(ByVal masterID As Integer) As packageshortage
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMasterPackages"
                    .Parameters.AddWithValue("pmasterid", masterID)
                    thisDataReader = .ExecuteReader
                    Dim thisclass As packageshortage = Nothing
                    Do While thisDataReader.Read
                        thisclass = New packageshortage(0, CInt(IIf(thisDataReader("Shortage") Is DBNull.Value, 0, thisDataReader("Shortage"))), Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Loop
                    Return thisclass
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Master Package")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectclientcredits(ByVal vPackageID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim thisDataReader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The WHERE clause joins the four tables. A credit row appears only if its
                    ' PackageID has a clients row and its NorraRixid links to a NorraRixs row with
                    ' a matching oceanmasters row. Results are sorted by client name.
                    .CommandText = "select * from clientcredits cr," & _
                                   "clients cl," & _
                                   "NorraRixs oh," & _
                                   "oceanmasters om " & _
                                   "where cr.PackageID = cl.PackageID and oh.oceanmasterid = om.oceanmasterid and " & _
                                   "oh.NorraRixid = cr.NorraRixid and cr.PackageID = @pPackageID order by cl.clientname"
                    .Parameters.AddWithValue("@pPackageID", vPackageID)
                    thisDataReader = .ExecuteReader
                    Dim thisArray = New ArrayList
                    Dim thisClass As packageshortage
                    Do While thisDataReader.Read
                        ' clientnumber is converted with CDec without a DBNull check, so a NULL
                        ' value throws and the list becomes Nothing after a message. Only the
                        ' norrarix id and bill of lading come from the row; its other arguments
                        ' are fixed placeholders.
                        thisClass = New packageshortage(0, CInt(thisDataReader("credit")), Nothing, New package(CInt(thisDataReader("PackageID")),
                                                        thisDataReader("clientname"), Nothing, "", "", "", 0, "", "",
                                                        CDec(thisDataReader("clientnumber")), "", Nothing, "", Nothing, Nothing, Nothing, Nothing,
                                                        Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0,
                                                        decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, 0, 0, 0, Nothing, "", 0),
                                                        Nothing, "", Nothing, New norrarix(CInt(thisDataReader("NorraRixid")), Nothing, "", Nothing, CStr(thisDataReader("NorraRixbilloflading")), decimal.Zero, decimal.Zero, "",
                                                                                    "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "",
                                                                                    "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing))
                        thisArray.Add(thisClass)
                    Loop
                    ' An empty result gives an empty list. Nothing comes back only after an
                    ' exception or a failed connect().
                    Return thisArray
                End With
            End If
        Catch cex As Exception
            MsgBox(cex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends vcredit with the source and target norrarix ids and clID, as pPackageID, to
    ''' transferclientcredit. Success depends only on the procedure running without an exception.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Integer, ByVal vNorraRixFrom As Integer, ByVal vNorraRixTo As Integer, ByVal clID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferclientcredit"
                    .Parameters.AddWithValue("pNorraRixFrom", vNorraRixFrom)
                    .Parameters.AddWithValue("pNorraRixTo", vNorraRixTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pPackageID", clID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' An exception returns False without showing a message, so the caller cannot tell a
            ' database error from a failed connection.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Return Nothing in a Boolean function yields False, which is the result when connect()
        ' returns False.
        Return Nothing
    End Function
End Class
