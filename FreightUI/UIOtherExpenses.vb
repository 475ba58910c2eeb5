' Builds a report of other expenses for a date range. On load it records the range as a row in
' dtDates, fills company details, then fetches the expenses for that range from a stored procedure
' and redraws the viewer. The range comes from the two-date constructor; the parameterless one
' leaves both bounds at the default Date value.
Imports MySql.Data.MySqlClient
Public Class UIOtherExpenses
    Dim mycon As New LansaVex.conn
    Dim datefrom As Date
    Dim dateto As Date
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)
        InitializeComponent()
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub
    Private Sub UIOtherExpenses_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        DT()
        companydetails()
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectexpensesPrint"
                    .CommandType = CommandType.StoredProcedure
                    ' Both bounds are dates without a time part, set by the constructor, so
                    ' pdateto holds midnight of the last day.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtOtherExpenses)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


    End Sub
    Public Sub DT()
        Try
            Dim col As DataColumn
            col = dsOtherExpenses.Tables("dtDates").Columns.Item(0)
            Dim dr As DataRow = dsOtherExpenses.Tables("dtDates").NewRow()
            ' ToString uses the current culture's format and includes the time, which is midnight
            ' after the constructor's .Date. An error here is shown, but loading still goes on to
            ' the queries.
            dr("datefrom") = datefrom.ToString
            dr("dateto") = dateto.ToString
            dsOtherExpenses.dtDates.Rows.Add(dr)
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try

            ' If connect fails, the company details table stays unfilled and the report is still
            ' refreshed.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
