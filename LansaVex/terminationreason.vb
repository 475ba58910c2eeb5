' Holds one termination reason (an ID and its text) and provides add, search, list, edit and
' delete operations against MySQL. Every method reuses the instance's single command _cm, points
' it at _cn after connect() succeeds, and closes that connection in Finally. Parameters stay on
' the reused command between calls, so the methods that add parameters clear them first. Add, edit
' and delete show errors in a message box, while search and list catch them silently and return
' Nothing.
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class terminationreason

    Private _terminationreasonid As Integer
    Private _terminationreason As String

    ''' <summary>
    ''' Excluded from serialization so the command is not written out with the object; because each
    ''' instance has only this one command, its Parameters collection carries over from call to
    ''' call.
    ''' </summary>
    <NonSerialized()> Dim _cm As MySqlCommand = New MySqlCommand

    Public Property terminationreasonid As Integer
        Get
            Return _terminationreasonid
        End Get
        Set(value As Integer)
            _terminationreasonid = value
        End Set
    End Property

    Public Property terminationreason As String
        Get
            Return _terminationreason
        End Get
        Set(value As String)
            _terminationreason = value
        End Set
    End Property

    ''' <summary>
    ''' Assigns the backing fields directly, so the property setters are not run during
    ''' construction.
    ''' </summary>
    Sub New(Optional pterminationreasonid As Integer = 0, Optional pterminationreason As String = "")
        _terminationreasonid = pterminationreasonid
        _terminationreason = pterminationreason
    End Sub

    ''' <summary>
    ''' Returns False on error and, by default, when connect() fails.
    ''' </summary>
    Public Function addterminationreason() As Boolean
        Dim titlecase As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addterminationreason"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminationreason", terminationreason)
                    .ExecuteNonQuery()
                End With

                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command is kept for the next call, so this only closes its connection and does
            ' not dispose it, unlike the methods in employeeleaveentitlement.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds an OR query in which a row matches when any space-separated word of the input appears
    ''' in any field listed in fields, binding each word as a LIKE parameter.
    ''' </summary>
    Public Function searchterminationreason(ByVal sql As String) As ArrayList
        Dim criteria1 As String
        Dim criteria2 As String
        Dim toReturn As String
        Dim plusString As String

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    plusString = ""
                    criteria2 = ""
                    toReturn = ""
                    ' Adding a column name here adds an extra "or column like @searchN" to each
                    ' word's group, giving every word one parameter per field.
                    Dim fields() As String = {"terminationreason"}
                    ' Extra spaces are dropped. An empty input yields an empty word. Its pattern "%%"
                    ' matches every non-null reason.
                    Dim searchArray = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' index keeps counting across all words and fields, so every parameter name is
                    ' unique.
                    Dim index As Integer = 0
                    .Parameters.Clear()
                    For Each item As String In searchArray
                        toReturn = toReturn & plusString
                        criteria2 = ""
                        For Each field As String In fields
                            ' criteria2 is empty for the first field of a word and " or " for
                            ' later ones; plusString likewise adds a separator only before the
                            ' second and later word groups.
                            toReturn = toReturn & criteria2
                            toReturn = toReturn & field & " like @search" & index
                            .Parameters.AddWithValue("@search" & index, "%" & item & "%")
                            index += 1
                            criteria2 = " or "
                        Next
                        plusString = ") or ("
                    Next

                    ' For the input "early retire" this gives "select * from terminationreasons
                    ' where ((terminationreason like @search0) or (terminationreason like
                    ' @search1))", with @search0 = "%early%" and @search1 = "%retire%".
                    criteria1 = "select * from terminationreasons where ((" & toReturn & "))"
                    .CommandText = criteria1
                    .CommandType = CommandType.Text
                    Dim l As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader

                    While dr.Read
                        Dim term As New terminationreason(dr("terminationreasonid"), dr("terminationreason"))
                        l.Add(term)
                    End While
                    dr.Close()
                    Return l
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached when connect() fails or when the empty Catch swallows an exception, so a Nothing
        ' result can mean either case.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every row of employeeterminationreasons and reads the ID from its reasonid column,
    ''' while the search reads terminationreasons and terminationreasonid. Returns Nothing on a
    ''' failed connection or any exception.
    ''' </summary>
    Public Function selectterminationreasons() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeeterminationreasons"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim l As New ArrayList
                    While dr.Read
                        Dim term As New terminationreason(dr("reasonid"), dr("terminationreason"))
                        l.Add(term)
                    End While
                    dr.Close()
                    Return l
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the text of the reason with this terminationreasonid. Returns True once the
    ''' procedure runs, and False on an error or a failed connection.
    ''' </summary>
    Public Function editterminationreason() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editterminationreason"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminationreasonid", terminationreasonid)
                    .Parameters.AddWithValue("pterminationreason", terminationreason)
                    .ExecuteNonQuery()
                End With

                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 once deleteterminationreason runs, and 0 on an error or when connect() fails; the
    ''' error box shows an exclamation icon and an OK button only.
    ''' </summary>
    Public Function deleteterminationreason() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteterminationreason"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminationreasonid", terminationreasonid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function

End Class
