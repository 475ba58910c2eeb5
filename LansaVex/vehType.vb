' Reads every row of the vehiclenames table through the shared connection _cn and returns them as
' an ArrayList of vehiclename objects, not of vehType. vehType itself only carries an Int16 id and
' a name, which the vehiclename property reads and writes through _vehType.
Imports System.Drawing.Text
Imports MySql.Data.MySqlClient

Public Class vehType
    Private _vehTypeID As Int16
    Private _vehType As String

    Public Property vehTypeID As Int16
        Get
            Return _vehTypeID
        End Get
        Set
            _vehTypeID = Value
        End Set
    End Property


    Public Property vehiclename As String
        Get
            Return _vehType
        End Get
        Set
            _vehType = Value
        End Set
    End Property

    ''' <summary>
    ''' pvehTypeID defaults to 0 and is narrowed to Int16 through the property, so an id above 32767
    ''' raises an overflow while the object is being built.
    ''' </summary>
    Public Sub New(Optional pvehTypeID As Integer = Nothing, Optional pvehType As String = "")
        vehTypeID = pvehTypeID
        _vehType = pvehType
    End Sub

    ''' <summary>
    ''' Gives Nothing, not an empty list, when connect() returns False or any step throws (after the
    ''' message box); an empty table gives an empty list.
    ''' </summary>
    Public Function selectVehTypes() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText =
                            "select * from vehiclenames"
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader

                    dr = .ExecuteReader
                    While dr.Read
                        Dim VehicleNames As New vehiclename(dr("vehicleNameID"), dr("vehicleName"))
                        lst.Add(VehicleNames)
                    End While
                    dr.Close()

                    .Connection.Close()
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

End Class
