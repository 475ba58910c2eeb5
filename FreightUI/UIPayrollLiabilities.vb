' Loads payroll liabilities into a shared table through the SelectPayrollLiabilities stored
' procedure, then refreshes the report viewer when the form opens; errors appear in a message box.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIPayrollLiabilities
    Dim mycon As New conn
    Private Sub UIPayrollLiabilities_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Dim cmd = New MySqlCommand()
        Try
            ' Cleared first so Fill doesn't add rows to those from an earlier load.
            DAccounting.dtTransLiabilities.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectPayrollLiabilities"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtTransLiabilities)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection stays Nothing when connect fails, so only an assigned one is closed.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub

End Class
