' Loads vehicle sales and vehicle expenses for the date range in the two pickers, then redraws the
' report viewer from them. Each loader clears its dataset table and fills it from a stored
' procedure through the one shared connection object and data adapter. The refresh button runs
' sales first, then expenses, then the report refresh.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class UISaleExpensesAnalysis
    ''' <summary>
    ''' Both loaders use this object: they query only when connect returns True, and they close its
    ''' connection in their Finally blocks.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UISaleExpensesAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        fillSaleDT()
        fillDT()
        ' The refresh runs even if a load failed, so the report can show an empty table.
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDT()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            ' Cleared first so rows from an earlier period never mix in. Any failure is reported,
            ' leaving the table empty.
            dsPettyCash.dtPettyCashBook.Clear()
            If mycon.connect = True Then 'check connection before proceeding
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptTotalVehicleExpensesNoGrouping"
                    .CommandType = CommandType.StoredProcedure
                    ' Date drops the time of day, so a pick of 3 Mar 14:20 sends 3 Mar 00:00.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)


                End With
                ' The adapter is shared with fillSaleDT, so its select command is set again before
                ' each fill.
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPettyCash.dtPettyCashBook)
            End If
        Catch ex As Exception
            MessageBox.Show("Unable to load expenses: " & ex.Message, "Sales and Expenses Analysis", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            ' When connect returned False, Connection was never assigned and is still Nothing, so
            ' there is nothing to close.
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
 
        End Try
    End Sub

    Public Sub fillSaleDT()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsPettyCash.dtVehicleSales.Clear()
            ' When connect returns False, nothing is queried and the table stays empty with no
            ' message.
            If mycon.connect = True Then 'check connection before proceeding
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptSelectTotalVehicleSales"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)


                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPettyCash.dtVehicleSales)
            End If
        Catch ex As Exception
            MessageBox.Show("Unable to load sales: " & ex.Message, "Sales and Expenses Analysis", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()

        End Try
    End Sub

End Class
