' Reads the reasons an estimate can be rejected from the estimatereasonsfornonapproval table,
' mapping each row's ID and Reason columns into one object.
Imports MySql.Data.MySqlClient
Public Class EstimateReasonsForNonApproval
    ' Properties
    Private Shared connectionString As String
    Public Property ID As Integer
    Public Property Reason As String
    ' Constructor for the EstimateReasonsForNonApproval class
    Public Sub New()
    End Sub
    Public Sub New(id As Integer, reason As String)
        Me.ID = id
        Me.Reason = reason
    End Sub
    ''' <summary>
    ''' Shared, so it is called on the class itself. With no Try block, a query error reaches the
    ''' caller; when connect() returns False an empty list is returned.
    ''' </summary>
    Public Shared Function SelectEstimateReasonsForNonApproval() As List(Of EstimateReasonsForNonApproval)
        Dim reasonsList As New List(Of EstimateReasonsForNonApproval)()
        Dim query As String = "SELECT * FROM estimatereasonsfornonapproval"

        Dim cmd As New MySqlCommand()
        If connect() Then
            With cmd
                .Connection = _cn
                .CommandType = CommandType.Text
                .CommandText = query
            End With

            Using dr As MySqlDataReader = cmd.ExecuteReader()

            While dr.Read()
                Dim reasonForNonApproval As New EstimateReasonsForNonApproval(Convert.ToInt32(dr("ID")), dr("Reason").ToString())
                reasonsList.Add(reasonForNonApproval)
            End While
            End Using
        End If

        Return reasonsList
    End Function
End Class
