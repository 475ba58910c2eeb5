Imports MySql.Data.MySqlClient
Public Class UIAllPaySlip
    ''' <summary>
    ''' Shared connection helper used by every loader below; each loader opens it through connect
    ''' and closes it again in its Finally block by way of the command's Connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UIAllPaySlip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Renders the report as soon as the form opens, before any of the payroll or currency
        ' tables have been filled by the button handler.
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads every processed salary for the chosen date into dtAllProcessedSalaries through a
    ''' stored procedure, and shows any error in a message box.
    ''' </summary>
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            dsPayRollStuff.dtAllProcessedSalaries.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptPaySlipAll"
                    .CommandType = CommandType.StoredProcedure
                    ' Date drops the time part, so a picker value of 14:30 on a given day is sent
                    ' as midnight of that day.
                    .Parameters.AddWithValue("pSalaryDate", dtpDate.Value.Date)
                End With
                ' The one adapter is shared by all loaders, so each sets its own SelectCommand
                ' just before calling Fill.
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtAllProcessedSalaries)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is set only when connect succeeded, so the close is skipped if no
            ' connection was opened.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtSSFPercent from the social security percent table; unlike fillDT, errors here are
    ''' caught without any message.
    ''' </summary>
    Sub SSFPercent()
        Dim mycmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSFPercent.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from payrollsocialsecuritypercent"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            ' Fill sits outside the If, so it runs even when connect returns False.
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSSFPercent)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub Currency()
        Dim mycmd As New MySqlCommand
        Try
            Me.DsInvoice.dtCurrency.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.DsInvoice.dtCurrency)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub SSFTierName()
        Dim mycmd As New MySqlCommand
        Try
            dsPayRollStuff.dtTiers.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSelectTierName"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtTiers)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads dtCompany with the company details rows for the report.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.dsPayRollStuff.dtCompany.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills every table the report reads, then refreshes the viewer last so it draws from the
    ''' newly loaded data; each loader closes its connection before the next one opens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        fillDT()
        companydetails()
        Currency()
        SSFTierName()
        SSFPercent()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
