' Loads the day book report: on form load, two petty-cash tables in DAccounting are refilled from
' stored procedures through the shared mycon connection, then the report viewer redraws from them.
' Each fill opens the connection, fills through its own adapter and closes the connection again in
' its Finally block.
Imports LansaVex

Public Class UIDayBook

    Dim mycon As New conn

    Private Sub UIDayBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dayBook()
        ' The refresh runs after dayBook so the report reads both tables only once both fills have
        ' finished.
        ReportViewer1.RefreshReport()

    End Sub


    Public Sub fillDT()
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' The table is cleared before connecting, so a failed connection or a swallowed
            ' exception leaves it empty rather than holding stale rows.
            DAccounting.dtDayBookPettyCashPayments.Clear()
            If mycon.connect = True Then
                With sqlComm
                    .Connection = mycon._cn
                    .CommandText = "rptdaybookPettyCashPayments"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = sqlComm
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDayBookPettyCashPayments)

        Catch ex As Exception
        Finally
            If sqlComm.Connection IsNot Nothing Then
                ' Closing here means the next method's call to mycon.connect starts from a closed
                ' connection.
                sqlComm.Connection.Close()
            End If
            sqlComm.Dispose()
        End Try
    End Sub

    Public Sub PettyCashTrans()
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DAccounting.dtDayBookPettyCashTransactions.Clear()
            If mycon.connect = True Then
                With sqlComm
                    .Connection = mycon._cn
                    .CommandText = "rptdaybookPettyCashTransactions"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter2.SelectCommand = sqlComm
            End If
            MySqlDataAdapter2.Fill(DAccounting.dtDayBookPettyCashTransactions)

        Catch ex As Exception
        Finally
            If sqlComm.Connection IsNot Nothing Then
                sqlComm.Connection.Close()
            End If
            sqlComm.Dispose()
        End Try
    End Sub
    Private Sub dayBook()
        ' Payments are filled before transactions, and neither call depends on the other's result.
        fillDT()
        PettyCashTrans()

    End Sub

End Class
