' Models an outside truck, with its registration number, owning shipping agent, in-use flag, trip
' count and driver name, and moves it to and from MySQL. Write methods pass the object's own
' properties as stored-procedure parameters. Those properties must be set before calling them, and
' add and edit also need myshippingagent to be non-Nothing. Read methods run a procedure or a
' built query and return an ArrayList of new outsidetruck objects, filling only the columns that
' query supplies. Every method opens through connect() and the shared _cn, shows any exception in
' a message box, and closes _cn in its Finally block.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable>
Public Class outsidetruck


    Private _outsidetruckID As Integer
    Private _registrationNo As String
    Private _contactposition As String
    Private _contactNumber As String
    Private _inuse As Boolean
    ''' <summary>
    ''' Holds the owning agent. Add, edit and addoutsidetruckRet read only its shippingagentid.
    ''' </summary>
    Private _shippingagent As shippingagent
    ''' <summary>
    ''' Stored as Int16 while Trip is Integer, so setting Trip above 32767 or below -32768 throws an
    ''' OverflowException at the narrowing assignment.
    ''' </summary>
    Private _trip As Int16
    Public Property Trip As Integer
        Get
            Return _trip
        End Get
        Set(value As Integer)
            _trip = value
        End Set
    End Property
    Public Property outsidetruckID() As Integer
        Get
            Return _outsidetruckID
        End Get
        Set(ByVal value As Integer)
            _outsidetruckID = value
        End Set
    End Property
    ''' <summary>
    ''' Both the getter and the setter upper-case the value. A value stored through the constructor,
    ''' which writes the field directly, still reads back upper-cased. A Nothing value makes either
    ''' accessor throw.
    ''' </summary>
    Public Property registrationNo() As String
        Get
            Return _registrationNo.ToUpper
        End Get
        Set(ByVal value As String)
            _registrationNo = value.ToUpper
        End Set
    End Property
    Public Property Inuse() As Boolean
        Get
            Return _inuse
        End Get
        Set(ByVal value As Boolean)
            _inuse = value
        End Set
    End Property
    Public Property DriverName As String
    ''' <summary>
    ''' Every argument is optional, so New outsidetruck() gives ID 0, an empty registration, no
    ''' shipping agent, not in use, one trip and no driver name.
    ''' </summary>
    Public Sub New(Optional ByVal poutsidetruckID As Integer = 0, Optional ByVal pregistrationNo As String = "", Optional ByVal pshippingagent As shippingagent = Nothing, Optional ByVal pinuse As Boolean = False, Optional pTrip As Int16 = 1, Optional pDriverName As String = "")
        _outsidetruckID = poutsidetruckID
        _registrationNo = pregistrationNo
        _shippingagent = pshippingagent
        _inuse = pinuse
        Trip = pTrip
        DriverName = pDriverName
    End Sub

    Public Property myshippingagent() As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(ByVal value As shippingagent)
            _shippingagent = value
        End Set
    End Property
    ''' <summary>
    ''' Returns True once the procedure runs and False on any exception, including the one raised
    ''' when myshippingagent is Nothing. The truck's ID is not sent.
    ''' </summary>
    Public Function addoutsidetruck() As Boolean

        Dim _cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutsidetruck"
                    .Parameters.AddWithValue("pregistrationNo", registrationNo)
                    .Parameters.AddWithValue("pOwnerID", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pinuse", Inuse)
                    .ExecuteNonQuery()

                    _cmd.Dispose()

                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached only when connect() returns False; the function then ends with the Boolean
        ' default False.
        _cmd.Cancel()
    End Function
    ''' <summary>
    ''' Does the same insert as addoutsidetruck but through addoutsidetruckRet, whose agent
    ''' parameter is named pshippingagentid rather than pOwnerID. Returns the outsidetruckID the
    ''' procedure selects back, or 0 on an exception.
    ''' </summary>
    Public Function addoutsidetruckRet() As Integer

        Dim _cmd As New MySqlCommand
        Dim _reader As MySqlDataReader
        Dim _Id As Integer

        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutsidetruckRet"
                    .Parameters.AddWithValue("pregistrationNo", registrationNo.ToUpper)
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pinuse", Inuse)
                    _reader = .ExecuteReader
                    ' Each row overwrites _Id, so the last row's outsidetruckID wins. With no
                    ' rows, _Id keeps its initial 0.
                    While _reader.Read
                        _Id = _reader("outsidetruckID")
                    End While
                    _reader.Close()
                    Return _Id


                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        _cmd.Cancel()
    End Function
    ''' <summary>
    ''' Updates the row whose ID matches outsidetruckID, so that property must hold an existing ID.
    ''' DriverName and Trip are not sent.
    ''' </summary>
    Public Function editoutsidetruck() As Boolean

        Dim _cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoutsidetruck"
                    .Parameters.AddWithValue("poutsidetruckID", outsidetruckID)
                    .Parameters.AddWithValue("pregistrationNo", registrationNo)
                    .Parameters.AddWithValue("pOwnerid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("pinuse", Inuse)
                    .ExecuteNonQuery()

                    _cmd.Dispose()

                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        _cmd.Cancel()
    End Function

    ''' <summary>
    ''' Splits the text on spaces and ORs one group per word, so a row matches if any word
    ''' appears in any listed column.
    ''' </summary>
    Public Function searchshippingagent(ByVal sql As String) As ArrayList
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn

                    Dim allfield As String = ""
                    Dim orfield As String = ""
                    Dim sqlwhere As String = ""

                    Dim objstring As String() = New String() {"registrationNo"}

                    Dim mystring As String()
                    ' Blank or whitespace-only input becomes a single empty word, so at least one
                    ' parameter is always bound and the WHERE clause is never empty. Otherwise the
                    ' text splits on spaces alone, and RemoveEmptyEntries drops the gaps left by
                    ' repeated spaces, so "ab  12" still gives two words. A Nothing argument
                    ' throws at Trim, and the method returns Nothing.
                    mystring = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    Dim wordindex As Integer = 0
                    For Each mys As String In mystring
                        sqlwhere += allfield
                        orfield = ""
                        For Each ob As String In objstring
                            sqlwhere += orfield
                            ' The outer loop adds ") or (" before every word after the first, and
                            ' the inner loop adds " or " between columns. With one column listed,
                            ' each group is a single like test.
                            sqlwhere += ob + " like @word" & wordindex
                            orfield = " or "
                        Next
                        ' Words are bound as parameters and never spliced into the SQL. "ab 12"
                        ' binds @word0 = "%ab%" and @word1 = "%12%". Only a blank search gives an
                        ' empty word, whose pattern %% matches every row.
                        .Parameters.AddWithValue("@word" & wordindex, "%" + mys + "%")
                        wordindex += 1
                        allfield = ") or ("
                    Next

                    ' For "ab 12" the pieces join to select * from shippingagents where
                    ' ((registrationNo like @word0) or (registrationNo like @word1)).
                    sqlwhere = "select * from shippingagents where ((" + sqlwhere + "))"
                    .CommandText = sqlwhere

                    .CommandType = CommandType.Text

                    Dim _arrayList As New ArrayList
                    Dim _reader As MySqlDataReader


                    _reader = .ExecuteReader
                    Dim pexpensecategory As outsidetruck
                    Do While _reader.Read
                        ' Each result keeps only its ID, registration and agent ID. The other
                        ' agent fields are empty strings, and Inuse is set to False whatever the
                        ' row holds.
                        pexpensecategory = New outsidetruck(_reader("outsidetruckID"), _reader("registrationNo"), New shippingagent(_reader("shippingagentid"), "", "", "", "", "", "", "", ""), False)
                        _arrayList.Add(pexpensecategory)
                    Loop
                    _reader.Close()


                    Return _arrayList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached when connect() returns False. Callers therefore get Nothing both then and after
        ' an exception, and must check for it.
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists each truck returned by selectoutsidetrucks with its agent's ID and name, its in-use
    ''' flag and its driver name. Trip is set to 1 for each truck rather than read from the row.
    ''' </summary>
    Public Function selectoutsidetruck() As ArrayList
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutsidetrucks"

                    Dim objfilterset As MySqlDataReader
                    objfilterset = .ExecuteReader
                    Dim _arrayList As New ArrayList
                    While objfilterset.Read
                        Dim poutsidetruck As New outsidetruck(objfilterset("outsidetruckID"), objfilterset("registrationNo"), New shippingagent(objfilterset("shippingagentid"), objfilterset("shippingagentname"), "", "", "", "", "", "", ""), objfilterset("inuse"), 1, objfilterset("DriverName"))
                        _arrayList.Add(poutsidetruck)
                    End While
                    objfilterset.Close()

                    Return _arrayList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Calls the same selectoutsidetrucks procedure as selectoutsidetruck and builds the same
    ''' objects, except that DriverName is left empty instead of being read.
    ''' </summary>
    Public Function selectSelectedBLOutsidetruck() As ArrayList
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutsidetrucks"

                    Dim objfilterset As MySqlDataReader
                    objfilterset = .ExecuteReader
                    Dim _arrayList As New ArrayList
                    While objfilterset.Read
                        Dim poutsidetruck As New outsidetruck(objfilterset("outsidetruckID"), objfilterset("registrationNo"), New shippingagent(objfilterset("shippingagentid"), objfilterset("shippingagentname"), "", "", "", "", "", "", ""), objfilterset("inuse"), 1, "")
                        _arrayList.Add(poutsidetruck)
                    End While
                    objfilterset.Close()

                    Return _arrayList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns one entry per row for the given oceanHID, holding only the truck ID and its
    ''' NoOfTrips as Trip. Registration is empty and myshippingagent is Nothing, so a caller needing
    ''' those fields must fill them in before using add or edit.
    ''' </summary>
    Public Function selectBLOutsideTruck(ByVal oceanHID As Integer) As ArrayList
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLOutsideTruck"

                    .Parameters.AddWithValue("poceanHID", oceanHID)
                    Dim objfilterset As MySqlDataReader
                    objfilterset = .ExecuteReader
                    Dim _arrayList As New ArrayList
                    While objfilterset.Read
                        ' NoOfTrips goes to the Int16 pTrip parameter. A count outside the Int16
                        ' range throws, and the method then returns Nothing.
                        Dim poutsidetruck As New outsidetruck(objfilterset("OutsideTruckID"), "", Nothing, False, objfilterset("NoOfTrips"), "")
                        _arrayList.Add(poutsidetruck)
                    End While
                    objfilterset.Close()

                    Return _arrayList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Deletes the row whose ID matches outsidetruckID and returns 1 once the procedure runs. An
    ''' exception gives 0 after a message box, and a failed connect() reaches the final Return 0.
    ''' </summary>
    Public Function deleteoutsidetruck() As Integer
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteoutsidetruck"
                    .Parameters.AddWithValue("poutsidetruckID", outsidetruckID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return 0
    End Function

End Class
