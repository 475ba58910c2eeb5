' Loads the outstanding freight invoices into the form's dataset table through a stored procedure
' and shows them in the report viewer. Both the form's Load and the viewer's own refresh call
' fillDT and then RefreshReport, so the table is rebuilt before each render.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFreightOutstandingInvoices

    Dim mycon As New conn

    Private Sub UIFreightOutstandingInvoices_Load(sender As Object, e As EventArgs) Handles Me.Load
        fillDT()
        rptvInvoice.RefreshReport()
    End Sub

    Public Sub fillDT()

        Dim mycmd As New MySqlCommand
        Try
            ' Clearing first makes each refresh replace the rows instead of appending duplicates.
            DsFreight.dtFreightInvoice.Clear()
            ' If connect returns False, nothing is filled and no message appears, so the report
            ' shows an empty table.
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectFreightOustandingInvoices"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(DsFreight.dtFreightInvoice)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only after a successful connect, so this closes it after both
            ' success and exceptions.
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' The viewer's refresh button reloads the data before re-rendering.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(sender As Object, e As CancelEventArgs) Handles rptvInvoice.ReportRefresh
        fillDT()
        rptvInvoice.RefreshReport()
    End Sub
End Class
