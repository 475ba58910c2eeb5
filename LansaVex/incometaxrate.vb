' Carries one income tax rate, made of an id, a salaryupto amount and a percent, to and from the
' payrollincometaxrates table. The add, edit and delete methods send the object's properties to
' stored procedures of the same names, and selectincometaxrate reads every row into new objects.
' Each method calls connect, runs one command on _cn and closes that connection in Finally, so
' calls keep no state between them beyond the object's own fields.
Imports MySql.Data.MySqlClient
<Serializable()> Public Class incometaxrate
    Private _incomtaxid As Integer
    Private _salaryupto As Decimal
    Private _incomepercent As Decimal
    Public Property incometaxid() As Integer
        Get
            Return _incomtaxid
        End Get
        Set(ByVal value As Integer)
            _incomtaxid = value
        End Set
    End Property
    ''' <summary>
    ''' The getter rounds to three decimals using Math.Round's default banker's rounding: 12.34567
    ''' becomes 12.346 and 0.0005 becomes 0.000. The field keeps the unrounded value, but add and
    ''' edit send the rounded value from this getter.
    ''' </summary>
    Public Property incomepercent() As Decimal
        Get
            Return Math.Round(_incomepercent, 3)
        End Get
        Set(ByVal value As Decimal)
            _incomepercent = value
        End Set
    End Property
    Public Property salaryupto() As Decimal
        Get
            Return _salaryupto
        End Get
        Set(ByVal value As Decimal)
            _salaryupto = value
        End Set
    End Property
    ''' <summary>
    ''' The first argument becomes incometaxid and the second becomes salaryupto.
    ''' </summary>
    Public Sub New(Optional ByVal pemployee As Integer = 0, Optional ByVal pallowance As Decimal = 0, Optional ByVal pincomepercent As Decimal = 0)
        incometaxid = pemployee
        salaryupto = pallowance
        incomepercent = pincomepercent
    End Sub
    ''' <summary>
    ''' Sends only salaryupto and the rounded percent; incometaxid is not passed. An error is shown
    ''' in a message box and the method returns False.
    ''' </summary>
    Public Function addincometaxrate() As Boolean
        Dim cmd As New MySqlCommand

        Dim textinfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addincometaxrate"

                    .Parameters.AddWithValue("psalaryupto", Me.salaryupto)
                    .Parameters.AddWithValue("pincomepercent", Me.incomepercent)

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
    Public Function selectincometaxrate() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The query has no ORDER BY, so the list follows whatever order the server
                    ' returns.
                    .CommandText = "select * from payrollincometaxrates"
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim rates As ArrayList = New ArrayList()
                    Dim aincometaxrate As incometaxrate

                    While reader.Read
                        ' A DBNull salaryupto becomes 0.0. A DBNull incomepercent fails the
                        ' Decimal conversion, and the method then returns Nothing. IIf evaluates
                        ' both branches, which does no harm here because reading the column never
                        ' throws.
                        aincometaxrate = New incometaxrate(reader("incometaxid"), IIf(reader("salaryupto") Is DBNull.Value, 0.0, reader("salaryupto")), reader("incomepercent"))
                        rates.Add(aincometaxrate)
                    End While
                    reader.Close()
                    Return rates
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after a swallowed exception or a failed connect, so Nothing means failure while
        ' an empty list means the table has no rates.
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row matching incometaxid. True only means the procedure ran without an
    ''' exception, not that a row matched.
    ''' </summary>
    Public Function editincometaxrate() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editincometaxrate"
                    .Parameters.AddWithValue("pincometaxid", Me.incometaxid)
                    .Parameters.AddWithValue("psalaryupto", Me.salaryupto)
                    .Parameters.AddWithValue("pincomepercent", Me.incomepercent)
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
        Return False
    End Function
    ''' <summary>
    ''' Deletes by incometaxid and returns 1 on success. On failure it shows the exception message
    ''' and returns 0.
    ''' </summary>
    Public Function deleteincometaxrate() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteincometaxrate"
                    .Parameters.AddWithValue("pincometaxid", Me.incometaxid)

                    .ExecuteNonQuery()
                    Return 1
                End With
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
End Class
