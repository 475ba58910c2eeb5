' Builds a petty cash book report for the date picked in dtpfrom by loading three typed tables
' that ReportViewer1 reads. Company details come from a plain query, the cash float row is
' assembled from a stored procedure's output parameters, and the book lines come from a second
' stored procedure. Form load, the refresh button and closing the date picker each run the same
' three loaders in order and then refresh the viewer. Every loader shares mycon and
' MySqlDataAdapter1, and shows any exception in a message box.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Math
Public Class UIPettyCashBook1
    Dim mycon As New LansaVex.conn
    Private Sub UIPettyCashBook1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        cashfloat()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Dim mydata As MySqlCommand = New MySqlCommand
        Try
            ' Clearing first keeps repeated refreshes from appending rows, so a failed connect
            ' leaves the table empty rather than stale.
            dsPettyCash.dtPettyCashBook.Clear()
            If mycon.connect = True Then
                With mydata
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashBook"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so the picker's time of day never affects
                    ' which rows come back.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                End With

                MySqlDataAdapter1.SelectCommand = mydata
                MySqlDataAdapter1.Fill(dsPettyCash.dtPettyCashBook)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the shared connection after every attempt, whether the fill succeeded or
            ' threw.
            If mydata.Connection IsNot Nothing Then mydata.Connection.Close()
            mydata.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mydata As MySqlCommand = New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With mydata
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mydata
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mydata.Connection IsNot Nothing Then mydata.Connection.Close()
            mydata.Dispose()
        End Try
    End Sub
    Sub cashfloat()
        ' Cleared outside the Try, so the old float row is gone even if the query below fails.
        dsPettyCash.dtCashFloat.Clear()
        Dim mydata As MySqlCommand = New MySqlCommand
        Try
            If mycon.connect = True Then
                With mydata
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    ' Both date parameters receive the same day.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("CustomerAccount", MySqlDbType.Decimal)
                    .Parameters("CustomerAccount").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    ' Exactly one row is added per successful call.
                    Dim r As DataRow = dsPettyCash.Tables("dtCashFloat").NewRow()
                    ' A NULL output becomes 0.0, while a returned value such as 150.00 is stored
                    ' as is.
                    r("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    r("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    dsPettyCash.dtCashFloat.Rows.Add(r)
                End With
            End If
        Catch ex As Exception
            ' Like the other loaders, this one shows its errors to the user.
            MsgBox(ex.Message)
        Finally
            If mydata.Connection IsNot Nothing Then mydata.Connection.Close()
            mydata.Dispose()
        End Try
      
    End Sub
    Private Sub report()
        companydetails()
        cashfloat()
        fillDT()
    End Sub
    Private Function checkDate() As Boolean
        ' The constructor arguments are empty or zero values, and only the checkPettyCashDay call
        ' on this object is used.
        Dim daybeginamount As New LansaVex.daystartamount(Decimal.Zero, DateTime.MinValue, DateTime.MinValue, "", "", "", Nothing, 0, Decimal.Zero, Decimal.Zero, Nothing)
        Dim numDays As Integer = 0
        numDays = daybeginamount.checkPettyCashDay(dtpfrom.Value.Date)
        ' A count of 2 gives True, while 0 or any negative count gives False.
        If numDays > 0 Then
            Return True
        Else
            Return False
        End If
    End Function


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        cashfloat()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        companydetails()
        cashfloat()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
End Class
