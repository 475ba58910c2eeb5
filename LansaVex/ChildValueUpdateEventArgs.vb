' Holds one child record (name, birth date, gender, employee id, row id, creator) and writes or
' reads such records with MySQL. AddEmployeeChild and EditEmployeeChildren run one
' stored-procedure call per list item on a connection and transaction that the caller owns, so the
' caller commits or rolls back. AddEmployeeChild rolls back that transaction on any failure;
' EditEmployeeChildren does not. selectChildrenemployeeid opens its own connection through
' connect() and _cn and rebuilds records from every row that matches this instance's Employeeid.
Option Strict On
Imports MySql.Data.MySqlClient
Public Class ChildValueUpdateEventArgs
    Inherits System.EventArgs

    Public _childname As String
    Public _childDOB As Date
    Public _childGender As String
    Dim _employeeid As String
    Dim _id As Int32
    Dim _createdby As Int32
    ''' <summary>
    ''' Omitted optionals leave the employee id as "" and the id as 0, since Nothing for an Int32 is
    ''' 0.
    ''' </summary>
    Public Sub New(pchildname As String, pchildDOB As Date, pchildgender As String, Optional pemployeeid As String = "", Optional pid As Int32 = Nothing)
        _childname = pchildname
        _childDOB = pchildDOB
        _childGender = pchildgender
        _employeeid = pemployeeid
        _id = pid
    End Sub
    Public Sub New()

    End Sub
    Public Property Childname() As String
        Get
            Return _childname
        End Get
        Set(value As String)
            _childname = value
        End Set
    End Property
    Public Property ChildDOB() As Date
        Get
            Return _childDOB
        End Get
        Set(value As Date)
            _childDOB = value
        End Set
    End Property
    Public Property ChildGender() As String
        Get
            Return _childGender
        End Get
        Set(value As String)
            _childGender = value
        End Set
    End Property
    Public Property Employeeid() As String
        Get
            Return _employeeid
        End Get
        Set(value As String)
            _employeeid = value
        End Set
    End Property
    Public Property Id() As Int32
        Get
            ' Nothing for an Int32 compares and converts as 0, so both branches return the stored
            ' value; an unset id reads as 0.
            If _id = Nothing Then
                Return Nothing
            Else
                Return _id
            End If
        End Get
        Set(value As Int32)
            _id = value
        End Set
    End Property
    Public Property Createdby() As Int32
        Get
            Return _createdby
        End Get
        Set(value As Int32)
            _createdby = value
        End Set
    End Property
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++ 
    '                                   addEmployeeChild
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++ 
    Public Function AddEmployeeChild(lst As List(Of ChildValueUpdateEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        ' Each child gets its own command inside the caller's transaction, so rows inserted before
        ' a failure are undone by the rollback in the Catch.
        Try
            For Each child As ChildValueUpdateEventArgs In lst
                Dim mcm As New MySqlCommand
                With mcm
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "AddEmployeeChild"
                    ' The employee id comes from the instance this method is called on, not from
                    ' each child, so every listed child is stored under one employee.
                    .Parameters.AddWithValue("PEmployeeID", Employeeid)
                    ' A child whose name or gender is Nothing throws here, which sends control to
                    ' the Catch and rolls back the whole batch.
                    .Parameters.AddWithValue("PChildName", child.Childname.ToUpper)
                    .Parameters.AddWithValue("PChildAge", child.ChildDOB)
                    .Parameters.AddWithValue("PChildGender", child.ChildGender.ToUpper)
                    ' _createdby is never set by either constructor, so it is 0 unless Createdby
                    ' was assigned beforehand.
                    .Parameters.AddWithValue("pcreatedby", child._createdby)
                    .ExecuteNonQuery()
                End With
                mcm.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' After this the transaction is finished, so a caller that gets False must not commit
            ' it or use it again.
            _trans.Rollback()
            Return False
        Finally
        End Try
    End Function
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                                       editeployeechildren()
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Function EditEmployeeChildren(lst1 As List(Of ChildValueUpdateEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try
            For Each child As ChildValueUpdateEventArgs In lst1
                Dim cm As New MySqlCommand
                With cm
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "EditEmployeeChildren"
                    ' Unlike the add path, each child supplies its own row id and employee id, so
                    ' a batch may touch rows of several employees.
                    .Parameters.AddWithValue("pId", child.Id)
                    .Parameters.AddWithValue("PEmployeeID", child.Employeeid)
                    .Parameters.AddWithValue("PChildName", child.Childname.ToUpper)
                    .Parameters.AddWithValue("PChildAge", child.ChildDOB)
                    .Parameters.AddWithValue("PChildGender", child.ChildGender.ToUpper)
                    .Parameters.AddWithValue("pcreatedby", child._createdby)
                    .ExecuteNonQuery()
                End With
                cm.Dispose()
            Next
            Return True
        Catch ex As Exception
            ' The transaction is left open here, so the caller must roll it back after a False
            ' result.
            MsgBox(ex.Message)

            Return False
        Finally
        End Try
    End Function
    Public Function selectChildrenemployeeid() As ArrayList
        Dim mcm As New MySqlCommand
        Try
            ' If no connection is made, control skips to the final Return Nothing.
            If connect() = True Then
                With mcm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from EmployeeChildren where employeeid=@pemployeeid"
                    .Parameters.AddWithValue("pemployeeid", Employeeid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim Children As New ArrayList
                    While dr.Read
                        ' Any null column in these five fields fails the CType, so the Catch shows
                        ' the message and the method returns Nothing.
                        Dim iChildren As New ChildValueUpdateEventArgs(CType(dr("ChildName"), String), CType(dr("ChildDOB"), Date), CType(dr("ChildGender"), String), CType(dr("Employeeid"), String), CType(dr("Id"), Int32))
                        Children.Add(iChildren)
                    End While
                    dr.Close()
                    ' No matching rows give an empty list, while Nothing means the connection or
                    ' the query failed.
                    Return Children

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after the Return above as well, so the shared connection is closed on every
            ' path.
            If mcm.Connection IsNot Nothing Then mcm.Connection.Close()
            mcm.Dispose()
        End Try
        Return Nothing
    End Function

End Class
