' Builds a report of a container's house income and expenses by loading several typed dataset
' tables from MySQL and then refreshing the report viewer. Each loader clears its table, opens the
' shared connection, points the shared MySqlDataAdapter1 at a new command and fills the table. If
' it fails, it shows a message box and leaves the table empty. Its Finally block always closes the
' connection. Loading the form fills only currency and company details. The Refresh button, or
' Enter in the container box, also runs the three stored procedures keyed by the container text
' before redrawing the report.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIHouseIncomeExpenses
    Dim mycon As New conn
    Dim omid As Integer
    Private Sub UIHouseIncomeExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the currency and company tables are filled here, so the report's container-based
        ' tables stay empty until Refresh is run.
        Essentials()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub currency()
        dim mycmd As New mysqlcommand
        ' Fill appends rows, so clearing first keeps repeated refreshes from duplicating currency
        ' rows.
        Me.dsFreight.dtCurrency.Clear()
        Try
            if mycon.connect = True then 
                With mycmd
                    .connection = mycon._cn
                    .commandtext = "select currencyname from currency"
                    .commandtype = CommandType.Text
                End With 
                ' The adapter is shared by every loader, which swaps in its own SelectCommand, so
                ' the loaders must run one after another.
                Me.MySqlDataAdapter1.SelectCommand = mycmd 
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally 
            ' Connection stays Nothing when connect returns False, so this guard prevents a null
            ' reference on that path.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub Essentials()
        currency()
        companydetails()
    End Sub
    Private Sub ExpensesSummaryContainer()
        Dim mycmd As New MySqlCommand
        Me.dsInvoice.dtExpensesSummary.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptExpensesSummaryContainer"
                    .CommandType = CommandType.StoredProcedure
                    ' The container text is passed unchanged, so an empty box is sent as an empty
                    ' string.
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtExpensesSummary)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Public Sub mastershipmentexpenses()
        Dim mycmd As New MySqlCommand
        Me.dsInvoice.dtContainerExpensesSum.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mastershipmentexpensesbyContNo"
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters.Item("totalexpenses").Direction = ParameterDirection.Output
                    ' No rows are read here; the total comes back only through the output
                    ' parameter, and exactly one row is added per successful call.
                    .ExecuteNonQuery()
                    Dim drshipmentexpensesbycontno As DataRow = Me.dsInvoice.Tables("dtContainerExpensesSum").NewRow
                    ' A DBNull output becomes 0.0, so a container with no total still shows a zero
                    ' row instead of failing on assignment.
                    drshipmentexpensesbycontno("TotalExpenses") = IIf(.Parameters("totalexpenses").Value Is DBNull.Value, 0.0, .Parameters("totalexpenses").Value)
                    Me.dsInvoice.dtContainerExpensesSum.Rows.Add(drshipmentexpensesbycontno)
                End With
            End If
        Catch ex As Exception
            ' This loader shows its error to the user.
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Private Sub IncomeExpenses()
        Dim mycmd As New MySqlCommand
        Me.dsInvoiceDetail.dtHouseIncomeExpenses.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selecthouseincomeandexpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(Me.dsInvoiceDetail.dtHouseIncomeExpenses)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Me.dsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' The order matters only in that RefreshReport runs last, so the viewer reads the tables
        ' after all of them are reloaded.
        Essentials()
        mastershipmentexpenses()
        ExpensesSummaryContainer()
        IncomeExpenses()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainer.KeyUp
        ' Enter goes through PerformClick, so it takes exactly the same reload path as the button.
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub
End Class
