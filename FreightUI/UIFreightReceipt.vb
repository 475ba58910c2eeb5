' Loads the data for a freight payment receipt and shows it in a report viewer. On load, company
' details, then the receipt rows for one payment id, then currency names are each queried from
' MySQL into tables of the dsFreight dataset. Only after that is ReportViewer1 refreshed. All
' three queries share MySqlDataAdapter1 and the mycon connection wrapper.
Imports MySql.Data.MySqlClient

Public Class UIFreightReceipt
    Dim mycon As New LansaVex.conn
    Dim paymentid As Integer
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The stored payment id is the only input to the receipt query; the parameterless constructor
    ''' leaves it at 0.
    ''' </summary>
    Public Sub New(ByVal ppaymentid As Integer)
        InitializeComponent()
        paymentid = ppaymentid
    End Sub

    ''' <summary>
    ''' A failed query shows its own message box and returns, so the later loads and the report
    ''' refresh still run.
    ''' </summary>
    Private Sub UIReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillReceiptdetails()
        currency()
        ReportViewer1.RefreshReport()
    End Sub
    Sub currency()
        Dim sqlCmd As New MySqlCommand()
        Try
            If mycon.connect = True Then
                With sqlCmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                ' MySqlDataAdapter1 is shared, so each loader sets SelectCommand itself before
                ' calling Fill.
                MySqlDataAdapter1.SelectCommand = sqlCmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Currency", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Connection is assigned only when connect returned True, so a skipped query has
            ' nothing to close.
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Sub
    Sub fillReceiptdetails()
        Dim sqlCmd As New MySqlCommand()
        Try

            If mycon.connect = True Then
                With sqlCmd
                    .Connection = mycon._cn
                    .CommandText = "freightreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                End With
                MySqlDataAdapter1.SelectCommand = sqlCmd
                ' dtFreightReceipt is not cleared first, so rows add to any already in the table.
                MySqlDataAdapter1.Fill(dsFreight.dtFreightReceipt)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Receipt", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim sqlCmd As New MySqlCommand()
        Try

            If mycon.connect = True Then
                With sqlCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlCmd
                ' Clearing first means a repeated load replaces the company rows rather than
                ' duplicating them.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Company Details", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Sub
End Class
