' Holds one employee position record (staff type, position, classification, start and end dates,
' staff id) and moves such records to and from MySQL through stored procedures. Each database
' method builds a MySqlCommand on the shared _cn connection only after connect() returns True, and
' closes that connection in its Finally block, so the methods need no set calling order. Failures
' are shown to the user with MsgBox and reported as False or Nothing rather than thrown. Both read
' methods map rows through the same positional constructor, turning a null end date into
' Date.MinValue.
Imports MySql.Data.MySqlClient

<Serializable>
Public Class EmployeePositionTracking
    Public Property PositionTrackId As Integer
    Public Property EmployeeId As Integer
    Public Property StaffType As employeeStaffType
    Public Property Position As String
    Public Property Classification As positionclassification
    Public Property PositionStartDate As Date
    Public Property PositionEndDate As Date
    Public Property StaffId As String

    ''' <summary>
    ''' Every argument is optional, so New EmployeePositionTracking() gives id 0, empty strings and
    ''' Date.MinValue for both dates, because Nothing for a Date means its default value. The
    ''' positional order puts the two dates before the classification, unlike the property order,
    ''' and the readers below follow this order.
    ''' </summary>
    Public Sub New(Optional pPositionTrackId As Integer = 0, Optional pEmployeeId As Integer = 0, Optional pStaffType As employeeStaffType = Nothing, Optional pPosition As String = "", Optional pPositionStartDate As Date = Nothing, Optional pPositionEndDate As Date = Nothing, Optional pClassification As positionclassification = Nothing, Optional pStaffId As String = "")
        Me.PositionTrackId = pPositionTrackId
        Me.EmployeeId = pEmployeeId
        Me.StaffType = pStaffType
        Me.Position = pPosition
        Me.PositionStartDate = pPositionStartDate
        Me.PositionEndDate = pPositionEndDate
        Me.Classification = pClassification
        Me.StaffId = pStaffId
    End Sub
    ''' <summary>
    ''' Sends every property to addOrUpdatePositionTracking and returns True once it runs. The staff
    ''' type and classification must be set first, since their ids are read while building
    ''' parameters; any exception there or in the call is shown and becomes False.
    ''' </summary>
    Public Function AddOrUpdatePositionTracking() As Boolean
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOrUpdatePositionTracking"
                    .Parameters.AddWithValue("pPositionTrackId", PositionTrackId)
                    .Parameters.AddWithValue("pEmployeeId", EmployeeId)
                    .Parameters.AddWithValue("pStaffTypeId", StaffType.employeeStaffTypeid)
                    .Parameters.AddWithValue("pPosition", Position)
                    .Parameters.AddWithValue("pPositionStartDate", PositionStartDate)
                    .Parameters.AddWithValue("pPositionEndDate", PositionEndDate)
                    .Parameters.AddWithValue("pClassificationId", Classification.positionclassificationid)
                    .Parameters.AddWithValue("pStaffId", StaffId)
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
        ' Reached only when connect() returns False; the Return statements inside Try still run
        ' Finally, so the connection is closed on every path.
        Return False
    End Function

    ''' <summary>
    ''' Ignores the instance's own fields and reads all position rows for the given employee id. No
    ''' matching rows gives an empty list, but an exception or a failed connect() gives Nothing, so
    ''' callers must check for Nothing before iterating.
    ''' </summary>
    Public Function LoadPositionTracking(employeeId As Integer) As List(Of EmployeePositionTracking)
        Dim cmd As New MySqlCommand()
        Dim dr As MySqlDataReader
        Dim positionTrackings As New List(Of EmployeePositionTracking)()

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeTrackingpositions"
                    .Parameters.AddWithValue("pEmployeeId", employeeId)

                    dr = .ExecuteReader()

                    While dr.Read()
                        ' A DBNull end date becomes Nothing, and CDate(Nothing) yields
                        ' Date.MinValue, so an open-ended position comes back ending 1/1/0001;
                        ' saving it again sends that date rather than NULL.
                        Dim positionTracking As New EmployeePositionTracking(
                            CInt(dr("PositionTrackId")),
                            CInt(dr("EmployeeId")),
                            New employeeStaffType(CInt(dr("StaffTypeId")), CStr(dr("employeeStaffType"))),
                            CStr(dr("EmployeePosition")),
                            CDate(dr("PositionStartDate")),
                            CDate(If(IsDBNull(dr("PositionEndDate")), Nothing, dr("PositionEndDate"))),
                            New positionclassification(CInt(dr("ClassificationId")), CStr(dr("positionclassificationName"))),
                            CStr(dr("StaffId"))
                        )
                        positionTrackings.Add(positionTracking)
                    End While
                    dr.Close()
                End With
                Return positionTrackings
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
    ''' Same row mapping as LoadPositionTracking but returns an untyped ArrayList and always leaves
    ''' StaffId empty, because no StaffId column is read from these rows. Nothing is returned on
    ''' exception or a failed connect().
    ''' </summary>
    Public Function SelectEmployeeEmploymentHistory(employeeId As Integer) As ArrayList
        Dim cmd As New MySqlCommand()
        Dim dr As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeEmploymentHistory"
                    .Parameters.AddWithValue("pEmployeeId", employeeId)

                    Dim employeehistorylist As New ArrayList()

                    dr = .ExecuteReader()

                    While dr.Read()
                        Dim employeehistory As New EmployeePositionTracking(
                            CInt(dr("PositionTrackId")),
                            CInt(dr("EmployeeId")),
                            New employeeStaffType(CInt(dr("StaffTypeId")), CStr(dr("employeeStaffType"))),
                            CStr(dr("EmployeePosition")),
                            CDate(dr("PositionStartDate")),
                            CDate(If(IsDBNull(dr("PositionEndDate")), Nothing, dr("PositionEndDate"))),
                            New positionclassification(CInt(dr("ClassificationId")), CStr(dr("positionclassificationName"))),
                            ""
                        )
                        employeehistorylist.Add(employeehistory)
                    End While
                    dr.Close()

                    Return employeehistorylist

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes by the id passed in, not by this instance's PositionTrackId. True only means the
    ''' procedure ran; the affected-row count is not checked.
    ''' </summary>
    Public Function DeleteEmployeePositionTracking(ByVal positionTrackId As Integer) As Boolean
        Dim cmd As New MySqlCommand()

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteEmployeePositionTracking"
                    .Parameters.AddWithValue("pPositionTrackId", positionTrackId)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return False
    End Function

End Class
