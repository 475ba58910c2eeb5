' Builds a fixed-asset list report and shows it in a report viewer. report() fills three dataset
' tables in turn: company details, a one-row caption table, and the asset list. It then refreshes
' the viewer. The fills share one connection wrapper and one data adapter, and each loader closes
' the connection when it finishes. The same sequence runs on form load and whenever the viewer
' raises its refresh event.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFixedAssetReportList
    Dim mycon As New conn
    Dim bnkid As Integer
    ''' <summary>
    ''' Caption text for the report; report() sets it before bankName() copies it into the caption
    ''' table.
    ''' </summary>
    Dim range As String

    Private Sub UIBankAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub


    Private Sub companydetails()
        Dim com As New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            ' The fill runs only if the connection opens; otherwise the table stays cleared and no
            ' message appears.
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The adapter is shared by both loaders, so each one sets its own SelectCommand
                ' just before Fill.
                MySqlDataAdapter1.SelectCommand = com
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Company Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing here lets the next loader reopen the connection through connect.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub

    Private Sub report()
        range = "ALL FIXED ASSETS"
        companydetails()
        ' range must already be set here, and all three tables must be filled before RefreshReport
        ' renders them.
        bankName()
        FixedAssets()
        ReportViewer1.RefreshReport()

    End Sub
    Sub FixedAssets()
        Dim com As New MySqlCommand
        Try
            ' Cleared first so a refresh replaces the rows. A failed load is reported to the user
            ' and leaves the table empty.
            DsReports.dtFixedAssets.Clear()
            If mycon.connect = True Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "SelectFixedAssetsList"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = com
                MySqlDataAdapter1.Fill(DsReports.dtFixedAssets)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fixed Assets", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    Sub bankName()
        Try
            DAccounting.dtBankName.Clear()


            Dim dc As DataColumn
            dc = DAccounting.Tables("dtbankName").Columns(0)

            ' Exactly one row is added after the clear, so the report always sees a single caption
            ' row.
            Dim row = DAccounting.Tables("dtbankName").NewRow
            row("bankName") = range
            DAccounting.dtBankName.Rows.Add(row)

        Catch ex As Exception

        Finally
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub KryptonLabel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub lnkAllAssets_LinkClicked(sender As Object, e As EventArgs)
        report()
    End Sub
End Class
