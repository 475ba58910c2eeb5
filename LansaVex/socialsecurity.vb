' Holds social security percentage settings and saves the single percent value to MySQL. Each data
' method calls connect(), points the shared _cm command at _cn, runs one statement and closes the
' connection in its Finally block. An instance is filled through the constructor or properties
' before adding or editing, while selectsocialsecurity returns a new instance built from the
' stored row.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class socialsecurity

    Private _socialsecurityid As Integer

    Private _socialsecuritypercent As Decimal

    Private _socialsecuritypercent1stTier As Decimal
    Private _socialsecuritypercent2ndTier As Decimal

    Private _contribution As contribution_type
    ''' <summary>
    ''' One command object is reused by every method on this instance, so each method resets its
    ''' connection, type and text, and clears its parameters before adding new ones.
    ''' </summary>
    Private _cm As New MySqlCommand


    Public Property socialsecurityid() As Integer
        Get
            Return _socialsecurityid
        End Get
        Set(value As Integer)
            _socialsecurityid = Value
        End Set
    End Property

    Public Property socialsecuritypercent() As Decimal
        Get
            Return _socialsecuritypercent
        End Get
        Set(value As Decimal)
            _socialsecuritypercent = Value
        End Set
    End Property

    Public Property socialsecuritypercent1stTier() As Decimal
        Get
            Return _socialsecuritypercent1stTier
        End Get
        Set(value As Decimal)
            _socialsecuritypercent1stTier = Value
        End Set
    End Property

    Public Property socialsecuritypercent2ndTier() As Decimal
        Get
            Return _socialsecuritypercent2ndTier
        End Get
        Set(value As Decimal)
            _socialsecuritypercent2ndTier = Value
        End Set
    End Property


    ''' <summary>
    ''' Nothing for these value types means 0, so New socialsecurity(Nothing, Nothing) yields id 0
    ''' and percent 0, and the tier fields always start at 0.
    ''' </summary>
    Sub New(Optional psocialsecurityid As Integer = Nothing,
            Optional psocialsecuritypercent As Decimal = Nothing)

        _socialsecurityid = psocialsecurityid
        _socialsecuritypercent = psocialsecuritypercent
    End Sub
    ''' <summary>
    ''' Returns True only when connect() succeeds and the insert runs; an exception shows its
    ''' message and returns False, and a failed connect() falls through to the final Return False.
    ''' </summary>
    Public Function addsocialsecurity() As Boolean
        Dim tex As TextInfo
        tex = New CultureInfo("en-US", False).TextInfo

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' With no column list, the single value must match the table's column layout.
                    .CommandText = "insert into socialsecuritypercent " _
                                  & "values(@socialsecuritypercent)"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@socialsecuritypercent", socialsecuritypercent)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is still Nothing if connect() failed on the first call, so the close is
            ' skipped then.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    Public Function selectsocialsecurity() As socialsecurity
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from payrollsocialsecuritypercent"
                    ' SingleRow lets the reader return at most one row, so the loop keeps that
                    ' row's percent, or leaves a zero-percent object when the table is empty.
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim ss As socialsecurity = New socialsecurity(Nothing, Nothing)
                    While dr.Read()
                        ss = New socialsecurity(Nothing, CDec(dr("socialsecuritypercent")))
                    End While
                    dr.Close()
                    Return ss
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached when connect() fails or any exception is swallowed above, so callers get Nothing
        ' rather than an error.
        Return Nothing
    End Function

    Public Function editsocialsecurity() As Boolean

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Without a WHERE clause, every row receives the same percent.
                    .CommandText = "update socialsecuritypercent set " &
                    "socialsecuritypercent = @socialsecuritypercent"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@socialsecuritypercent", socialsecuritypercent)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    Public Function deletesocialsecurity() As Integer
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletesocialsecurity"
                    .Parameters.Clear()
                    ' Returns the affected-row count reported for the procedure, or 0 on error or
                    ' no connection.
                    Return .ExecuteNonQuery()

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function

End Class
