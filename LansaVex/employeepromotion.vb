''' <summary>
''' Holds one employee's promotion from an old position to a new one, and saves or reads it through
''' MySQL on the shared connection _cn opened by connect(). AddPromotion and editPromotion pass the
''' related objects' ids to stored procedures. selectEmployeePromotion reads the view
''' VwEmployeePromotions for the current Employee's id. Each method builds its own command and
''' closes the connection in its Finally block, so Employee, NewPosition and OldPosition must be set
''' before a call.
''' </summary>
Public Class employeepromotion
    Property PromotionId As Integer
    Property Employee As employee
    Property DatePromoted As Date
    Property NewPosition As employeeposition
    Property OldPosition As employeeposition


    Public Sub New(PromotionId_ As Integer, Employee_ As employee, DatePromoted_ As Date, NewPosition_ As employeeposition, OldPosition_ As employeeposition)

        PromotionId = PromotionId_
        Employee = Employee_
        DatePromoted = DatePromoted_
        NewPosition = NewPosition_
        OldPosition = OldPosition_

    End Sub
    ''' <summary>
    ''' Unlike editPromotion, this does not send PromotionId. True means the procedure ran without
    ''' error. A failure, including a Nothing Employee or position, shows the message and returns
    ''' False.
    ''' </summary>
    Public Function AddPromotion() As Boolean
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPromotion"
                    .Parameters.AddWithValue("pEmployeeId", Employee.employeeid)
                    .Parameters.AddWithValue("pDatePromoted", DatePromoted)
                    .Parameters.AddWithValue("pNewPositionId", NewPosition.employeepositionid)
                    .Parameters.AddWithValue("pOldPositionId", OldPosition.employeepositionid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False


    End Function
    ''' <summary>
    ''' Uses the same flow and parameters as AddPromotion, with PromotionId added first. Results are
    ''' the same: True on success, and False on an error or a failed connect().
    ''' </summary>
    Public Function editPromotion() As Boolean
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editPromotion"
                    .Parameters.AddWithValue("pPromotionId", PromotionId)
                    .Parameters.AddWithValue("pEmployeeId", Employee.employeeid)
                    .Parameters.AddWithValue("pDatePromoted", DatePromoted)
                    .Parameters.AddWithValue("pNewPositionId", NewPosition.employeepositionid)
                    .Parameters.AddWithValue("pOldPositionId", OldPosition.employeepositionid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns Nothing both when connect() fails and on any error, such as a DBNull in a column
    ''' cast by CInt or CDate. A query that matches no rows gives an empty list.
    ''' </summary>
    Public Function selectEmployeePromotion() As ArrayList
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from VwEmployeePromotions where EmployeeId = @EmployeeId"
                    .Parameters.AddWithValue("@EmployeeId", Me.Employee.employeeid)
                    rd = .ExecuteReader

                    Dim ar As New ArrayList

                    Do While rd.Read
                        ' Each promotion gets new employee and employeeposition objects built from
                        ' the ids alone.
                        Dim promotion As New employeepromotion(CInt(rd("PromotionId")),
                                                   New employee(CInt(rd("EmployeeId"))),
                                                   CDate(rd("DatePromoted")),
                                                   New employeeposition(CInt(rd("NewPositionId"))),
                                                   New employeeposition(CInt(rd("OldPositionId"))))

                        ar.Add(promotion)
                    Loop

                    rd.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try

        Return Nothing
    End Function
End Class
