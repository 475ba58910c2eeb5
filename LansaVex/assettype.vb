' Maps asset type records to and from a MySQL database, keeping an upper-cased name and a
' depreciation percentage on each object. Every database method calls connect() first and only
' works when it returns True, running its command on the shared _cn connection. The Finally block
' closes that connection after each call, so each method relies on connect() to open it again.
' Failures are reported with MsgBox and turned into a False, Nothing or 0 result instead of being
' thrown.
Imports MySql.Data.MySqlClient
Imports MySql.Data
''' <summary>
''' Marked serializable so instances, and the ArrayLists of them returned below, can be serialized
''' with their fields.
''' </summary>
<Serializable()> _
Public Class assettype
    Public Property assettypeid As Integer

    Private _name As String
    Dim _deprPercent As Decimal
    Public Property DeprPercent() As Decimal
        Get
            Return _deprPercent
        End Get
        Set(ByVal value As Decimal)
            _deprPercent = value
        End Set
    End Property
    ''' <summary>
    ''' The value is upper-cased on both set and get, so "Machinery" is stored and returned as
    ''' "MACHINERY".
    ''' </summary>
    Public Property Name() As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set

    End Property
    ''' <summary>
    ''' Name is assigned through its property, so pname is upper-cased. With every argument omitted
    ''' the object has id 0, name "" and rate 0.
    ''' </summary>
    Public Sub New(Optional ByVal passettypeid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pDeprPercent As Decimal = 0)
        assettypeid = passettypeid
        Name = pname
        DeprPercent = pDeprPercent
    End Sub

    ''' <summary>
    ''' Returns True only when the stored procedure runs. A failed connect() falls through to the
    ''' final Return False.
    ''' </summary>
    Function addassettype() As Boolean
        Dim _cm As New MySqlCommand

        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addassettype"
                    ' Sends the already upper-cased Name, so the database receives the upper-case
                    ' form.
                    .Parameters.AddWithValue("passettypename", Name)
                    .Parameters.AddWithValue("pDeprPercent", DeprPercent)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is the shared _cn, so closing it here ends that connection for every
            ' caller.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Splits the search text on spaces and returns rows whose name contains any of the words, each
    ''' word bound as its own parameter.
    ''' </summary>
    Function searchassettype(ByVal sql As String) As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then

                With _cm
                    .Connection = _cn

                    Dim str As String = ""
                    Dim str1 As String = ""
                    Dim sqlstr As String = ""
                    Dim items() As String = {"name"}
                    Dim paramIndex As Integer = 0

                    ' Double spaces are dropped. Only an empty search yields an empty word, whose
                    ' "%%" pattern matches every non-null name.
                    Dim itemssource As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' Example: "steel pipe" gives sqlstr "name like @p0) or (name like @p1", with
                    ' @p0 = "%steel%" and @p1 = "%pipe%".
                    For Each v As String In itemssource
                        sqlstr += str
                        str1 = ""
                        For Each c As String In items
                            sqlstr += str1 & c & " like @p" & paramIndex
                            str1 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & paramIndex, "%" & v & "%")
                        paramIndex += 1

                        ' str is still empty for the first word, so only the later groups get an
                        ' ") or (" separator.
                        str = ") or ("

                    Next

                    ' The outer "((" and "))" close the groups opened by the separators, giving
                    ' "where ((name like @p0) or (name like @p1))".
                    sqlstr = "select * from assettypes where ((" & sqlstr & "))"
                    .CommandText = sqlstr

                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList


                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read


                        ' The rate is not read here, so every result carries a DeprPercent of 0.
                        Dim _assets As New assettype(dr("assettypeid"), dr("name"), 0)
                        lst.Add(_assets)


                    End While
                    dr.Close()
                    Return lst
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads every row of fixedassettypes with its id, name and depreciation rate, in the order the
    ''' database returns them.
    ''' </summary>
    Public Function selectassettype() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from fixedassettypes"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        Dim _assets As New assettype(dr("assettypeid"), dr("assettypename"), dr("DepreciationRate"))
                        lst.Add(_assets)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reuses assettype to carry transport destinations: the destination ID and name go into
    ''' assettypeid and Name.
    ''' </summary>
    Public Function selectDestinationassettype() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from transportdestination"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        ' Nothing for a Decimal parameter becomes 0, so DeprPercent is 0.
                        Dim _assets As New assettype(dr("transportdestinationID"), dr("transportdestination"), Nothing)
                        lst.Add(_assets)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row identified by assettypeid with the current Name and DeprPercent through a
    ''' stored procedure.
    ''' </summary>
    Public Function editassettype() As Boolean
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then


                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editassettype"

                    .Parameters.AddWithValue("passettypeid", assettypeid)
                    .Parameters.AddWithValue("passettypename", Name)
                    .Parameters.AddWithValue("pDeprPercent", DeprPercent)

                    .ExecuteNonQuery()

                    Return True

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 whenever the delete statement runs without error, even if no row matched. It
    ''' returns 0 on an exception or a failed connect().
    ''' </summary>
    Public Function deleteassettype() As Integer
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then


                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' assettypeid is an Integer, so the text joined into the statement is a plain
                    ' number such as "... where assettypeid = 7".
                    .CommandText = "delete from fixedassettypes where assettypeid = " & assettypeid

                    .ExecuteNonQuery()

                    Return 1

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")

            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function
End Class
