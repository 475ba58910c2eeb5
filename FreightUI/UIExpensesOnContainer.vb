' Fills a report dataset for the container number typed into txtContainer and then redraws the
' report viewer. The Refresh button runs five loaders in turn: company details, master details,
' standard expenses, petty cash expenses and SL expenses. Each loader connects through the shared
' mycon, points the shared MySqlDataAdapter1 at a new command, fills one table and closes the
' connection in its Finally block. Because of this, no loader relies on connection or adapter
' state left by another. Any error is shown in a message box, and the later loaders still run.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIExpensesOnContainer
    ''' <summary>
    ''' One connection wrapper is shared by every loader, and each loader calls connect again before
    ''' it uses the underlying connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UIExpensesOnContainer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Loads standard expenses for the entered bill. Errors are caught and shown to the user; a
    ''' failed load leaves the table empty and the report still renders.
    ''' </summary>
    Private Sub ExpensesSummaryContainer()
        Dim mycommand As New MySqlCommand
        Me.dsOtherExpenses.dtMasterExpensesSA.Clear()

        Try


            If (mycon.connect()) Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptContainerExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' The container text is passed exactly as typed, with no trimming or check for
                    ' an empty value.
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                End With
                ' SelectCommand is reassigned on every load, so the shared adapter always runs the
                ' command built just above.
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtMasterExpensesSA)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Connection is set only after connect returns True, so this check skips the close
            ' when no connection was handed over.
            If mycommand.Connection IsNot Nothing Then
                mycommand.Connection.Close()
            End If
            mycommand.Dispose()

        End Try
    End Sub

    Private Sub ExpensesSummaryPettyCashContainer()
        Dim mycommand As New MySqlCommand
        ' The table is cleared before connecting, so a failed load leaves it empty. Without the
        ' clear, Fill would add rows to those left from the previous container.
        Me.dsOtherExpenses.dtContainerPettyCashExp.Clear()

        Try


            If (mycon.connect()) Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptContainerPettyCashExpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtContainerPettyCashExp)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub

    Private Sub companydetails()
        Dim mycommand As New MySqlCommand

        Try

            If (mycon.connect()) Then
                With mycommand
                    .Connection = mycon._cn
                    ' Unlike the other loaders, this query takes no container parameter and reads
                    ' the whole company details table.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                ' The clear happens only after connect succeeds, so a failed connect keeps the
                ' company rows from the last refresh, while the other tables come up empty.
                Me.dsOtherExpenses.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub

    Private Sub MasterDetails()
        Dim mycommand As New MySqlCommand
        Me.dsOtherExpenses.dtMasterDetails.Clear()

        Try

            If (mycon.connect()) Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptMasterDetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)

                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtMasterDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub

    Private Sub ExpensesContainerSL()
        Dim mycommand As New MySqlCommand
        Me.dsOtherExpenses.dtMasterExpensesSL.Clear()

        Try


            If (mycon.connect()) Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptContainerExpensesSL"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtMasterExpensesSL)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Each loader catches its own errors, so one failure shows a message while the remaining loads
    ''' and the report redraw still happen.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        MasterDetails()
        ExpensesSummaryContainer()
        ExpensesSummaryPettyCashContainer()
        ExpensesContainerSL()

        ' The report is redrawn from whatever rows the five tables hold now, including any that
        ' were left empty by a failed load.
        ReportViewer1.RefreshReport()
    End Sub

End Class
