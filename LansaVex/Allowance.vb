' Holds one allowance record (id, name, taxable flag, tax percent) and moves such records between
' the object and a MySQL database. Every method calls connect(), attaches the shared _cn
' connection to a new MySqlCommand, runs a stored procedure or SQL text, and in its Finally block
' closes that connection and disposes the command, so the connection is closed again after each
' call that opened it. Write methods send the current property values, and read methods build new
' allowance objects into an ArrayList. Failures are shown in a message box and reported only
' through the return value: False, Nothing or 0.
Imports MySql.data.MySqlClient

<Serializable>
Public Class allowance
    Private _allowanceid As Integer
    Private _name As String
    Private _taxable As Boolean
    Private _taxPercent As Decimal

    Public Property allowanceid As Integer
        Get
            Return _allowanceid
        End Get
        Set(ByVal value As Integer)
            _allowanceid = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    Public Property Taxable As Boolean
        Get
            Return _taxable
        End Get
        Set(value As Boolean)
            _taxable = value
        End Set
    End Property

    Public Property TaxPercent As Decimal
        Get
            Return _taxPercent
        End Get
        Set(value As Decimal)
            _taxPercent = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New allowance() gives id 0, an empty name, not taxable and 0
    ''' percent; searchallowance passes only id and name, which leaves the tax fields at these
    ''' defaults.
    ''' </summary>
    Public Sub New(Optional pallowanceid As Integer = 0, Optional pname As String = "", Optional ptaxable As Boolean = False, Optional pTaxPercent As Decimal = 0)
        _allowanceid = pallowanceid
        _name = pname
        Me.Taxable = ptaxable
        Me.TaxPercent = pTaxPercent
    End Sub

    ''' <summary>
    ''' Inserts a record through the addallowance stored procedure from the current name, taxable
    ''' flag and percent; allowanceid is not sent. Returns True once the call runs, and False on an
    ''' exception or when connect() returns False.
    ''' </summary>
    Public Function addallowance() As Boolean
        Dim cmd As New MySqlCommand()
        Dim oName As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addallowance"
                    ' The command runs as CommandType.StoredProcedure, so these parameters are
                    ' given by name to line up with the procedure's own parameter names.
                    .Parameters.AddWithValue("pallowancename", Me.name)
                    .Parameters.AddWithValue("ptaxable", Me.Taxable)
                    .Parameters.AddWithValue("ptaxPercent", Me.TaxPercent)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return in Try or Catch, so the shared connection is
            ' closed on every path once it was attached; if connect() returned False,
            ' cmd.Connection is still Nothing and nothing is closed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because both the Try and the Catch return.
        Return False
    End Function

    ''' <summary>
    ''' Despite its name, sql holds search text rather than a query: each space-separated word
    ''' becomes its own LIKE group, and a row is returned if its name contains any of the words.
    ''' Results carry only id and name.
    ''' </summary>
    Public Function searchallowance(sql As String) As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim orsql As String = "", andsql As String = "", command As String = ""
                    Dim campo As String() = {"name"}
                    ' paramIndex counts across all words and fields, so each placeholder @p0, @p1
                    ' and so on is unique.
                    Dim paramIndex As Integer = 0
                    ' Extra spaces are dropped. Only a blank search keeps one empty word, whose
                    ' "%%" pattern matches every name.
                    For Each value As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        command &= orsql
                        andsql = ""
                        For Each field As String In campo
                            command &= andsql & field & " like @p" & paramIndex
                            ' The word is bound as a parameter rather than pasted into the SQL
                            ' text, and the % on each side lets LIKE match it anywhere in the
                            ' name.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & value & "%")
                            paramIndex += 1
                            andsql = " or "
                        Next
                        ' Each later word opens with ') or (', which closes the previous group.
                        ' With the wrapping on the next line, 'rent car' gives select * from
                        ' allowances where ((name like @p0) or (name like @p1)) with @p0 =
                        ' '%rent%' and @p1 = '%car%'.
                        orsql = ") or ("
                    Next
                    command = "select * from allowances where ((" & command & "))"
                    .CommandText = command
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Reader values arrive as Object and are converted implicitly to the
                        ' constructor's Integer and String parameters.
                        Dim cat As New allowance(dr("allowanceid"), dr("name"))
                        lst.Add(cat)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Returns one allowance with all four fields for each row of payrollallowances, in the order
    ''' the server sends them, or Nothing on failure.
    ''' </summary>
    Public Function selectallowance() As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from payrollallowances"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        ' This query reads the payrollallowances table and its allowancename
                        ' column, whereas searchallowance reads allowances.name.
                        Dim pyrollallowance As New allowance(dr("allowanceid"), dr("allowancename"), dr("taxable"),
                            dr("TaxPercent"))
                        lst.Add(pyrollallowance)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Updates the record with this allowanceid through the editallowance procedure, sending all
    ''' four current property values. It returns True once the call runs, because the affected-row
    ''' count is not read.
    ''' </summary>
    Public Function editallowance() As Boolean
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editallowance"
                    .Parameters.AddWithValue("pallowanceid", Me.allowanceid)
                    .Parameters.AddWithValue("pallowancename", Me.name())
                    .Parameters.AddWithValue("ptaxable", Me.Taxable)
                    .Parameters.AddWithValue("ptaxPercent", Me.TaxPercent)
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

    Public Function deleteallowance() As Integer
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' allowanceid is an Integer, so the appended text is only its digits; for id
                    ' 12 the command is delete from payrollallowances where allowanceid = 12.
                    .CommandText = "delete from payrollallowances where allowanceid = " & Me.allowanceid
                    .ExecuteNonQuery()
                End With
                ' Returns 1 after the statement runs whether or not a row matched, and 0 on an
                ' exception or when connect() returns False.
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
    ''' Sends amt as pAmt to the addUnTaxableAllowance procedure, and returns True once the call
    ''' runs or False on failure.
    ''' </summary>
    Public Function addUnTaxableAllowance(amt As Decimal) As Boolean
        Dim cmd As New MySqlCommand()
        Dim oName As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addUnTaxableAllowance"
                    .Parameters.AddWithValue("pAmt", amt)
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

    Public Function selectUnTAxableallowance() As Decimal
        Dim amt As Decimal
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from taxableallowancethreshhold"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    ' Each row overwrites amt, so the last row read wins; with no rows amt stays
                    ' 0.
                    While dr.Read
                        amt = dr("taxableallowancethreshhold")
                    End While
                    dr.Close()
                    Return amt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing converts to 0 for a Decimal, so a failure returns the same value as an empty
            ' table.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

End Class
