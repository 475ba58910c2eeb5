' Maps post entries to MySQL stored procedures. Each instance carries one entry's fields, and its
' methods either push those fields into an insert, update or delete procedure or read rows back
' into new postentry objects. Every database method follows the same path: it calls connect(),
' points a MySqlCommand at the shared _cn connection, sets named parameters, executes, and closes
' that connection in a Finally block, so _cn is shared state and is left closed after each call.
' The total queries reuse postentry as a carrier and return the aggregate in EntryNumber. Errors
' are caught inside each method and turned into False, 0 or Nothing, some after a message box.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Globalization
''' <summary>
''' Binary serialization also needs the User, norrarix and employee types held by this class to be
''' serializable, or serializing an instance with them set will fail.
''' </summary>
<Serializable()>
Public Class postentry
    Private _postentryid As Integer
    Private _EntryNumber As String
    Private _postentryDate As Date
    Private _ReasonCode As String
    Private _user As User
    Private _Remarks As String
    Private _stamp As Date
    Private _NorraRix As norrarix
    Public Property postentryid() As Integer
        Get
            Return Me._postentryid
        End Get
        Set(ByVal Value As Integer)
            Me._postentryid = Value
        End Set
    End Property
    Public Property EntryNumber() As String
        Get
            Return Me._EntryNumber
        End Get
        Set(ByVal Value As String)
            Me._EntryNumber = Value
        End Set
    End Property
    Public Property postentryDate() As Date
        Get
            Return Me._postentryDate
        End Get
        Set(ByVal Value As Date)
            Me._postentryDate = Value
        End Set
    End Property
    Public Property ReasonCode() As String
        Get
            Return Me._ReasonCode
        End Get
        Set(ByVal Value As String)
            Me._ReasonCode = Value
        End Set
    End Property
    Public Property userdetail() As User
        Get
            Return Me._user
        End Get
        Set(ByVal Value As User)
            Me._user = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores remarks upper-cased and the getter upper-cases them again, because the
    ''' constructor writes _Remarks directly. For example, a database value "late fee" passed to New
    ''' reads back as "LATE FEE".
    ''' </summary>
    Public Property Remarks() As String
        Get
            Return Me._Remarks.ToUpper
        End Get
        Set(ByVal Value As String)
            Me._Remarks = Value.ToUpper
        End Set
    End Property
    Public Property stamp() As Date
        Get
            Return Me._stamp
        End Get
        Set(ByVal Value As Date)
            Me._stamp = Value
        End Set
    End Property
    Public Property NorraRix As norrarix
        Get
            Return Me._NorraRix
        End Get
        Set(ByVal Value As norrarix)
            Me._NorraRix = Value
        End Set
    End Property
    ''' <summary>
    ''' An auto-implemented property with its own hidden backing field, unlike the others. The
    ''' constructor sets it through the property, and addpostentry needs it to be non-Nothing so it
    ''' can read employeeid.
    ''' </summary>
    Public Property Employee() As employee

    ''' <summary>
    ''' Every argument is optional, so New postentry() gives id 0, an EntryNumber of "" and Nothing
    ''' for the rest. A Date left as Nothing becomes Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal ppostentryid As Integer = 0,
                   Optional ByVal pEntryNumber As String = "",
                   Optional ByVal ppostentryDate As Date = Nothing,
                   Optional ByVal pReasonCode As String = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal pRemarks As String = "",
                   Optional ByVal pstamp As Date = Nothing, Optional ByVal pNorraRix As norrarix = Nothing, Optional ByVal pEmployee As employee = Nothing)
        Me._postentryid = ppostentryid
        Me._postentryDate = ppostentryDate
        Me._ReasonCode = pReasonCode
        Me._user = puser
        ' Assigned to the field, which bypasses the upper-casing setter. Reads still come out
        ' upper-cased through the getter.
        Me._Remarks = pRemarks
        Me._stamp = pstamp
        Me._EntryNumber = pEntryNumber
        Me._NorraRix = pNorraRix
        Employee = pEmployee
    End Sub
    ''' <summary>
    ''' userdetail, NorraRix and Employee must all be set. A missing one raises
    ''' NullReferenceException here, which is shown in a message box and turns into False.
    ''' </summary>
    Public Function addpostentry() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False nothing is sent, and the method falls through to the
            ' final Return False.
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpostentry"
                    .Parameters.AddWithValue("pPostEntryid", Me.postentryid)
                    ' Only postentryDate is sent; stamp is never written by this procedure call.
                    .Parameters.AddWithValue("ppostentryDate", Me.postentryDate)
                    .Parameters.AddWithValue("pEntryNumber", Me.EntryNumber)
                    .Parameters.AddWithValue("pReasonCode", Me.ReasonCode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeId", Me.Employee.employeeid)
                    .ExecuteNonQuery()
                End With
                ' Returning inside Try still runs the Finally block, so the connection is closed
                ' before the caller receives True.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' The check covers a command whose Connection was never set, which happens when
            ' connect() threw or returned False before the With block ran.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return False
    End Function
    Public Function selectNorraRixPostEntries(ByVal ohID As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectHousePostEntries"
                    ' ohID is bound unchanged to pNorraRixid of the SelectHousePostEntries
                    ' procedure.
                    .Parameters.AddWithValue("pNorraRixid", ohID)
                    rd = .ExecuteReader()
                End With
                Dim al As ArrayList = New ArrayList()
                While (rd.Read())
                    ' Each row becomes an entry with no userdetail or NorraRix and an employee
                    ' holding only its id. These objects therefore can't go through addpostentry
                    ' or editpostentry until those properties are set.
                    Dim pe As postentry = New postentry(rd("PostEntryID"),
                                                        rd("EntryNumber"),
                                                        rd("postentryDate"),
                                                        rd("ReasonCode"), Nothing,
                                                        rd("Remarks"), Nothing, Nothing,
                                                        New employee(rd("EmployeeId")))
                    al.Add(pe)
                End While
                rd.Close()
                ' The list is returned only after every row has been read. An empty result gives
                ' an empty list, while an exception or a failed connect() gives Nothing.
                Return al
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by this instance's ReasonCode, so that property must be set before the call.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pReasonCode", Me.ReasonCode)
                    rd = .ExecuteReader()
                End With
                Dim al As ArrayList = New ArrayList()
                While (rd.Read())
                    ' Only six constructor arguments are given, so stamp, NorraRix and Employee
                    ' stay at their defaults on each result. userdetail is a User built from the
                    ' row's userid.
                    Dim pe As postentry = New postentry(rd("postentryid"),
                                                        rd("EntryNumber"),
                                                        rd("postentryDate"),
                                                        rd("ReasonCode"),
                                                        New User(rd("userid")),
                                                        IIf(rd("Remarks") Is DBNull.Value, "", rd("Remarks")))
                    al.Add(pe)
                End While
                rd.Close()
                Return al
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or after any exception, which is swallowed without a
        ' message. Callers must check for Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses none of this instance's fields; the credit and reason code both come from the
    ''' arguments.
    ''' </summary>
    Public Function editclientcredit(ByVal vcredit As String, ByVal vReasonCode As String) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' If connect() returns False, the function ends without a Return and yields False, the
            ' Boolean default.
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("pReasonCode", vReasonCode)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' Errors are swallowed without a message, so False is the only sign of failure.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends the id, Remarks, ReasonCode, user id, EntryNumber and NorraRix id. postentryDate,
    ''' stamp and Employee are not updated. userdetail and NorraRix must be set, or the resulting
    ''' exception becomes False.
    ''' </summary>
    Public Function editpostentry() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' As in editclientcredit, a False from connect() ends the function without a Return,
            ' so it yields False.
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpostentry"
                    .Parameters.AddWithValue("ppostentryid", Me.postentryid)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    .Parameters.AddWithValue("pReasonCode", Me.ReasonCode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pEntryNumber", Me.EntryNumber)
                    .Parameters.AddWithValue("pNorraRixid", Me.NorraRix.norrarixid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The declared type is String, so the Integer 1 or 0 returned below reaches callers as "1" or
    ''' "0".
    ''' </summary>
    Public Function deletepostentry() As String
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepostentry"
                    ' Only postentryid is read, so an instance built as New postentry(id) is
                    ' enough for a delete.
                    .Parameters.AddWithValue("ppostentryid", Me.postentryid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Needs NorraRix to be set. The total comes back in the EntryNumber field of a fresh
    ''' postentry.
    ''' </summary>
    Function selecttotalopenReasonCodes() As postentry
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopenReasonCodes"
                    .Parameters.AddWithValue("pNorraRixid", NorraRix.norrarixid)
                    rd = .ExecuteReader()
                    Dim pe As postentry = Nothing
                    ' Each row overwrites pe, so only the last row's value survives, and with no
                    ' rows the result is Nothing. A NULL total becomes 0, which the String
                    ' parameter of New turns into "0".
                    While (rd.Read())
                        pe = New postentry(0, IIf(rd("EntryNumber") Is DBNull.Value, 0, rd("EntryNumber")))
                    End While

                    ' Returning from inside the With block still runs Finally, so the connection
                    ' closes after the value is taken.
                    Return pe
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open NorraRix ReasonCode")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the same steps as selecttotalopenReasonCodes but calls selectclientopenReasonCodes1,
    ''' filtered by this instance's ReasonCode rather than by NorraRix.
    ''' </summary>
    Function selecttotalopenReasonCodes1() As postentry
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopenReasonCodes1"
                    .Parameters.AddWithValue("pReasonCode", ReasonCode)
                    rd = .ExecuteReader()
                    Dim pe As postentry = Nothing
                    ' Last row wins, NULL becomes "0" and no rows gives Nothing, matching the
                    ' other total queries.
                    While (rd.Read())
                        pe = New postentry(0, IIf(rd("EntryNumber") Is DBNull.Value, 0, rd("EntryNumber")))
                    End While

                    Return pe
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open NorraRix ReasonCode1")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the id of the NorraRix property, so that property must be set.
    ''' </summary>
    Function selecttotalNorraRixReasonCodes() As postentry
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selecttotalNorraRixReasonCodes")
                    .Parameters.AddWithValue("pNorraRixid", NorraRix.norrarixid)
                    rd = .ExecuteReader()
                    Dim pe As postentry = Nothing
                    ' The row handling matches the other totals, with the result carried in
                    ' EntryNumber of a new postentry whose id is 0.
                    While (rd.Read())
                        pe = New postentry(0, IIf(rd("EntryNumber") Is DBNull.Value, 0, rd("EntryNumber")))
                    End While

                    Return pe
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total NorraRix ReasonCode")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This overload calls the same procedure with an id given by the caller, so NorraRix need
    ''' not be set.
    ''' </summary>
    Function selecttotalNorraRixReasonCodes(ByVal NorraRixID As String) As postentry
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttotalNorraRixReasonCodes"
                    .Parameters.AddWithValue("pNorraRixid", NorraRixID)
                    rd = .ExecuteReader()
                    Dim ct As postentry = Nothing
                    While (rd.Read())
                        ' ct plays the same role as pe in the other total queries. With no rows
                        ' this overload also returns Nothing rather than a zero total.
                        ct = New postentry(0, IIf(rd("EntryNumber") Is DBNull.Value, 0, rd("EntryNumber")))
                    End While

                    Return ct
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total NorraRix ReasonCode")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads an aggregate for a master id through the same single-value pattern. The last row wins,
    ''' NULL becomes "0", and no rows gives Nothing. An exception shows a message box and also gives
    ''' Nothing.
    ''' </summary>
    Function selectMasterReasonCodes(ByVal masterID As String) As postentry
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMasterReasonCodes"
                    .Parameters.AddWithValue("pmasterid", masterID)
                    rd = .ExecuteReader()
                    Dim ct As postentry = Nothing
                    While (rd.Read())
                        ct = New postentry(0, IIf(rd("EntryNumber") Is DBNull.Value, 0, rd("EntryNumber")))
                    End While

                    Return ct
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Master ReasonCode")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Moves credit between two NorraRix ids in one procedure call, with clID bound to pReasonCode.
    ''' None of this instance's fields are used.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As String, ByVal vNorraRixFrom As String, ByVal vNorraRixTo As String, ByVal clID As String) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' A False from connect() ends the function without a Return, so the result is the
            ' default False.
            If (connect()) Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferclientcredit"
                    .Parameters.AddWithValue("pNorraRixFrom", vNorraRixFrom)
                    .Parameters.AddWithValue("pNorraRixTo", vNorraRixTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pReasonCode", clID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' Failure is silent; only the False result reports it to the caller.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
End Class
