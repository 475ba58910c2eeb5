' Loads estimate remark entries from the estimateremarks table into objects holding an ID and the
' remark text.
Imports MySql.Data.MySqlClient
Public Class EstimateRemarks
    Private Shared connectionString As String

    ' Properties
    Public Property ID As Integer
    Public Property Remarks As String

    ' Constructor for the EstimateRemarks class
    Public Sub New()
    End Sub

    ' Constructor for the EstimateRemarks class with parameters
    Public Sub New(id As Integer, remarks As String)
        Me.ID = id
        Me.Remarks = remarks
    End Sub

    ''' <summary>
    ''' Unlike the reasons lookup this is an instance method, so it needs an object such as New
    ''' EstimateRemarks(). Errors are not caught here, and a failed connect() yields an empty list.
    ''' </summary>
    Public Function SelectEstimateRemarks() As List(Of EstimateRemarks)
        Dim remarksList As New List(Of EstimateRemarks)()

        Dim cmd As New MySqlCommand()

        If connect() Then
            With cmd
                .Connection = _cn
                .CommandType = CommandType.Text
                .CommandText = "SELECT * FROM estimateremarks"
            End With

            Using dr As MySqlDataReader = cmd.ExecuteReader()

                While dr.Read()
                    Dim estimateRemark As New EstimateRemarks(Convert.ToInt32(dr("ID")), dr("Remarks").ToString())
                    remarksList.Add(estimateRemark)
                End While
            End Using
        End If

        Return remarksList
    End Function


End Class
