''' <summary>
''' Loads age-analysis rows from two MySQL stored procedures into tables of dsReports and refreshes
''' the report viewer that shows each table. Form load fills the vendor table. Each later page
''' change on the navigator reloads the table for the selected page. Both fill methods share the
''' mycon connection and MySqlDataAdapter1.
''' </summary>
Public Class UIVendorAgeReport
    ''' <summary>
    ''' Both fill methods connect through this object, and each method's Finally closes the
    ''' connection it opened.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    Private Sub UIInvoiceAgeReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDT()
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            With sqlComm
                ' Cleared before connecting, and errors are caught and shown, so a failed load
                ' leaves the report empty rather than stale.
                dsReports.dtVendorAge.Clear()
                ' If connect returns False, nothing is filled and no message is shown, so the
                ' table stays cleared.
                If mycon.connect Then
                    With sqlComm
                        .Connection = mycon._cn
                        .CommandText = "VendorBillAgeAnalysis"
                        .CommandType = CommandType.StoredProcedure
                    End With
                    ' The adapter is shared with fillDTByBL, so its SelectCommand is reassigned on
                    ' every call before Fill.
                    MySqlDataAdapter1.SelectCommand = sqlComm
                    MySqlDataAdapter1.Fill(dsReports.dtVendorAge)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Vendor Age Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Connection is set only after connect succeeds, so this guard skips the close when
            ' connect failed or threw.
            If sqlComm.Connection IsNot Nothing Then
                sqlComm.Connection.Close()
            End If
            sqlComm.Dispose()
        End Try
    End Sub


    Public Sub fillDTByBL()
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            With sqlComm
                dsReports.dtInvoiceAgeByBL.Clear()
                If mycon.connect Then
                    With sqlComm
                        .Connection = mycon._cn
                        .CommandText = "invoiceAgeAnalysisByBL"
                        .CommandType = CommandType.StoredProcedure
                    End With
                    MySqlDataAdapter1.SelectCommand = sqlComm
                    MySqlDataAdapter1.Fill(dsReports.dtInvoiceAgeByBL)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Vendor Age Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If sqlComm.Connection IsNot Nothing Then
                sqlComm.Connection.Close()
            End If
            sqlComm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each page change queries the database again. Every page except krPageByBOL reloads the
    ''' vendor table and refreshes ReportViewer1.
    ''' </summary>
    Private Sub KryptonNavigator1_SelectedPageChanged(sender As Object, e As EventArgs) Handles KryptonNavigator1.SelectedPageChanged
        If Me.KryptonNavigator1.SelectedPage.Name = "krPageByBOL" Then
            fillDTByBL()
            Me.ReportViewer2.RefreshReport()
        Else
            fillDT()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
End Class
