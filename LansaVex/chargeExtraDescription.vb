' Maps one row of the ChargeExtraDescriptions data to an object and runs its MySQL work: stored
' procedures add, edit, delete and list rows, and a parameterised SQL text query does a word
' search. Each method calls connect(), runs its command on the connection held in _cn, and closes
' that connection in its Finally block. The connection is therefore not kept open between calls.
' Errors are shown in a message box and returned as False, 0 or Nothing rather than thrown.
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class chargeExtraDescription
    'Attributes
    Public Property chargeExtraDescriptionID As Integer
    Private _chargeExtraDescription As String
    Public Property chargeExtraDescription() As String
        Set(value As String)
            Me._chargeExtraDescription = value
        End Set
        Get
            Return Me._chargeExtraDescription
        End Get
    End Property


    'Constructor
    Public Sub New(Optional ByVal pchargeExtraDescriptionID As Integer = 0, Optional ByVal pchargeExtraDescription As String = "")
        ' Both arguments are optional, so an empty object can be built and filled later. Add reads
        ' only the description, while edit and delete read the ID, so set what a call needs before
        ' making it.
        chargeExtraDescriptionID = pchargeExtraDescriptionID
        _chargeExtraDescription = pchargeExtraDescription
    End Sub

    'Methods
    Public Function addChargeExtraDescription() As Boolean
        Dim cmd As New MySqlCommand
        Dim ti As System.Globalization.TextInfo
        ti = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, no command runs and control falls through to the final
            ' Return False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addChargeExtraDescription"
                    ' The new row's ID is not read back, so chargeExtraDescriptionID keeps
                    ' whatever value it already had.
                    .Parameters.AddWithValue("pchargeExtraDescription", chargeExtraDescription)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is only assigned after connect() succeeds, so this guard skips closing
            ' when no connection was used. Closing here closes _cn itself, which the next call
            ' reopens through connect().
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return False
    End Function
    Public Function searchChargeExtraDescription(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn


                    Dim s As String = ""
                    Dim o As String = ""
                    Dim y As String = ""
                    ' These are the columns each word is matched against. Any further name here is
                    ' ORed into every word's group.
                    Dim str As String() = {"chargeExtraDescription"}
                    Dim n As Integer = 0

                    ' The text is split on spaces, and extra spaces are dropped. Only an empty
                    ' search yields an empty word, whose pattern "%%" matches every row.
                    Dim stx As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' For "red box", the words are "red" and "box", and y becomes
                    ' "chargeExtraDescription like @p0) or (chargeExtraDescription like @p1" with
                    ' values "%red%" and "%box%". A row matching any one word is returned.
                    For Each es As String In stx
                        y += s
                        o = ""
                        For Each z As String In str
                            y += o
                            y += z + " like @p" + CStr(n)
                            ' Each word gets its own numbered parameter, so the typed text is
                            ' passed as a parameter value and does not become part of the SQL
                            ' string.
                            .Parameters.AddWithValue("@p" + CStr(n), "%" + es + "%")
                            n += 1
                            o = " or "
                        Next
                        s = ") or ("
                    Next
                    y = "select * from ChargeExtraDescriptions where ((" + y + "))"
                    .CommandText = y
                    .CommandType = CommandType.Text
                    Dim arr As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim p As chargeExtraDescription
                    While reader.Read
                        ' The search query's rows are read through the columns
                        ' chargeExtraDescriptionID and chargeExtraDescription.
                        p = New chargeExtraDescription(reader("chargeExtraDescriptionID"), reader("chargeExtraDescription"))
                        arr.Add(p)
                    End While
                    ' The reader is closed before the Finally block closes the connection it runs
                    ' on.
                    reader.Close()
                    Return arr
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing, not an empty list, signals an error or a failed connect(), so callers must
            ' test for it before iterating.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectChargeExtraDescription() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectChargeExtraDescriptions"
                    reader = .ExecuteReader
                    Dim p As chargeExtraDescription
                    Dim arr As New ArrayList
                    While reader.Read
                        ' This procedure's rows are read through the columns ExtraDescriptionID
                        ' and ExtraDescription, not the names the search query uses.
                        p = New chargeExtraDescription(reader("ExtraDescriptionID"), reader("ExtraDescription"))
                        arr.Add(p)
                    End While
                    reader.Close()
                    Return arr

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
    Public Function editChargeExtraDescription() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editChargeExtraDescription"
                    ' Edit sends both fields, so the object must already hold the stored row's ID.
                    .Parameters.AddWithValue("pchargeExtraDescriptionID", chargeExtraDescriptionID)
                    .Parameters.AddWithValue("pchargeExtraDescription", chargeExtraDescription)
                    .ExecuteNonQuery()
                End With
                Return True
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
    Public Function deleteChargeExtraDescription() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteChargeExtraDescription"
                    .Parameters.AddWithValue("pchargeExtraDescriptionID", chargeExtraDescriptionID)
                    .ExecuteNonQuery()
                End With
                ' 1 means the procedure ran without error, not that a row was removed, because the
                ' affected count from ExecuteNonQuery is ignored. 0 means an exception or a failed
                ' connect().
                Return 1
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function


End Class
