' Loads company details and sundry debtor, shipper and creditor records from MySQL into typed
' dataset tables, then refreshes a report viewer over them. Both the form's load and the viewer's
' refresh event run Report, which calls the four loaders in a fixed order before refreshing. Each
' loader uses the form's shared conn object and the one data adapter: it swaps in its own select
' command, fills one table and closes the connection in Finally. A failed query shows its message,
' and the remaining loaders still run.
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Report
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

''' <summary>
''' Report window whose viewer binds five tables; Report fills company details, dtSundryDebtors1,
''' shippers and creditors.
''' </summary>
Public Class UISundryDebtors
    ''' <summary>
    ''' Shared by every loader, each of which calls connect and then closes _cn in Finally, so no
    ''' connection stays open between loads.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UISundryDebtors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Report()
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' The clear runs only after connect succeeds, unlike in the other loaders, so a
                ' failed connection keeps the previous company rows.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only when connect succeeded, so the Nothing check skips
            ' closing when no connection was made.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub loadDebtors()
        Dim cmd As New MySqlCommand
        ' The table is cleared before connecting, so a failed connection leaves it empty rather
        ' than holding rows from an earlier refresh.
        dsOtherExpenses.dtSundryDebtors1.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectsundrydebtors"
                    .CommandType = CommandType.StoredProcedure
                End With
                ' The adapter's SelectCommand is replaced in each loader, and the loaders run one
                ' after another, so reusing the single adapter never overlaps.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtSundryDebtors1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub loadDebtorsShippers()
        Dim cmd As New MySqlCommand
        dsOtherExpenses.dtSundryDebtorsShippers.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectsundrydebtorsShippers"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtSundryDebtorsShippers)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub loadCreditors()
        Dim cmd As New MySqlCommand
        dsOtherExpenses.dtSundryCreditors.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectSundryCreditors"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtSundryCreditors)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub Report()
        companydetails()
        loadDebtors()
        loadDebtorsShippers()
        loadCreditors()
        ' Runs only after all fills, so the report renders the loaded tables.
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' A refresh of the viewer rereads every table from the database before rendering.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Report()
    End Sub
End Class
