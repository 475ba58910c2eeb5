' Holds one pair of social-security percentages, one for the employee and one for the employer,
' and moves it to and from MySQL. Each method builds its own MySqlCommand and uses the shared _cn
' only after connect() returns True. In Finally it closes the connection and disposes the command,
' so an instance keeps no command between calls. Writes call stored procedures with the rounded
' property values. Reads build a new instance for each row of payrollsocialsecuritypercent.
Imports MySql.Data.MySqlClient
Imports System.DateTime
Imports System.Globalization

<Serializable()>
Public Class ssfPercent

    Private _employeepercent As Decimal

    Private _employerpercent As Decimal

    Public Property employeepercent() As Decimal
        Get
            ' Rounding happens only on read, so the field keeps what was set: after setting
            ' 5.12345 the property returns 5.123, and add and edit send that rounded value.
            Return Math.Round(_employeepercent, 3)
        End Get
        Set(value As Decimal)
            _employeepercent = value
        End Set
    End Property

    Public Property employerpercent() As Decimal
        Get
            Return Math.Round(_employerpercent, 3)
        End Get
        Set(value As Decimal)
            _employerpercent = value
        End Set
    End Property

    Public Sub New(Optional pemployeepercent As Decimal = 0, Optional pemployerpercent As Decimal = 0)
        _employeepercent = pemployeepercent
        _employerpercent = pemployerpercent
    End Sub

    Public Function addssfPercent() As Boolean
        Dim _cm As New MySqlCommand
        Dim _tInfo = New CultureInfo("en-US", False).TextInfo
        Try

            ' When connect() returns False nothing runs and the method ends at the final Return
            ' False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addssfPercent"
                    .Parameters.AddWithValue("pemployeepercent", Me.employeepercent)
                    .Parameters.AddWithValue("pemployerpercent", Me.employerpercent)
                    .ExecuteNonQuery()

                    Return True

                End With


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so the connection is closed on success as well
            ' as after an error.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function

    Public Function selectssfPercent() As ArrayList
        Dim _cm As New MySqlCommand
        Dim _com As MySqlDataReader

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from payrollsocialsecuritypercent"
                    _com = .ExecuteReader
                    Dim arrItem As New ArrayList
                    Dim sss As ssfPercent
                    Do While _com.Read
                        ' The employee value comes from the socialsecuritypercent column. A NULL
                        ' in either column cannot convert to Decimal, so the exception reaches the
                        ' Catch and the method returns Nothing.
                        sss = New ssfPercent(_com.Item("socialsecuritypercent"),
                                               _com.Item("employerpercent"))
                        arrItem.Add(sss)
                    Loop
                    _com.Close()
                    ' An empty table gives an empty list; Nothing means connect() returned False
                    ' or an error was shown.
                    Return arrItem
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

    Public Function editssfPercent() As Boolean
        Dim _cm As New MySqlCommand

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editssfPercent"
                    ' No key is sent, so which rows change is decided entirely by the
                    ' editssfPercent procedure.
                    .Parameters.AddWithValue("pemployeepercent", Me.employeepercent)
                    .Parameters.AddWithValue("pemployerpercent", Me.employerpercent)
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

End Class
