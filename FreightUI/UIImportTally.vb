' Builds an import tally report looked up by either a container number or a bill of lading. The
' refresh button picks the lookup mode from whichever box is filled. It then fills four
' typed-dataset tables through one shared MySQL data adapter and redraws the report viewer. The
' two text boxes clear each other, so only one key is normally set. Each loader opens the shared
' connection, fills its table and closes the connection in Finally.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports LansaVex
Imports FontAwesome.Sharp
Imports MySql.Data.MySqlClient
Imports nativeSoftEncryption

Public Class UIImportTally
    Dim mycon As New conn
    ''' <summary>
    ''' Holds "CON" or "BOL" and is passed as ptype to all three stored procedures. It is only set
    ''' in btnRefresh_Click, so those loaders must run after it.
    ''' </summary>
    Dim type As String
    Private Sub UIImportTally_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        
    End Sub
    Private Sub companydetails()
        Dim mycommand As New MySqlCommand
        Try
            ' Here the table is cleared only after a successful connect, so a failed connect keeps
            ' the old company rows. The three tally loaders clear their tables before Try, so they
            ' end up empty instead.
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The same adapter serves every loader, so each one must reassign SelectCommand
                ' before calling Fill.
                MySqlDataAdapter1.SelectCommand = mycommand
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then
                mycommand.Connection.Close()
            End If
            mycommand.Dispose()


        End Try
    End Sub

    Sub ImportItems()
        Dim mycommand As New MySqlCommand

        dsOtherExpenses.dtImportTally.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptSelectImporttallyItemsCon"
                    .CommandType = CommandType.StoredProcedure
                    ' Both keys are always sent with ptype, and one of them is normally an empty
                    ' string.
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.AddWithValue("pbilloflading", txtBillofLading.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtImportTally)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' This closes mycon._cn, the connection shared by every loader, so the next loader
            ' depends on connect to reopen it.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()


        End Try
    End Sub

    Sub ImportItemDetails()

        Dim mycommand As New MySqlCommand

        dsOtherExpenses.dtImportTallyContainer.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptSelectImporttallydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.AddWithValue("pbilloflading", txtBillofLading.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtImportTallyContainer)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub

    Sub ImportPackageRemarks()
        Dim mycommand As New MySqlCommand

        dsOtherExpenses.dtPackageRemarks.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptSelectPackageRemarks"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.AddWithValue("pbilloflading", txtBillofLading.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtPackageRemarks)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' A blank bill of lading gives "CON", even when the container box is also blank. Typing
        ' "ABC123" into the bill of lading box gives "BOL".
        If txtBillofLading.Text.Length = 0 Then
            type = "CON"
        Else
            type = "BOL"
        End If
        ' All four tables are loaded before RefreshReport, so the report is drawn from the fresh
        ' rows.
        ImportItemDetails()
        companydetails()
        ImportItems()
        ImportPackageRemarks()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        If txtContainer.Text.Length > 0 Then
            ' Clearing the other box fires its TextChanged handler, which sees a length of 0 and
            ' does nothing, so the two handlers don't loop.
            txtBillofLading.Text = ""
        End If
    End Sub

    Private Sub txtBillofLading_TextChanged(sender As Object, e As EventArgs) Handles txtBillofLading.TextChanged

        If txtBillofLading.Text.Length > 0 Then
            txtContainer.Text = ""
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' A refresh from the viewer goes through the button handler, so type is recomputed and all
        ' tables are reloaded.
        btnRefresh.PerformClick()
    End Sub
End Class
