' Displays a payment voucher report for one transaction and customer. The two-argument constructor
' stores those values. On load, company details are filled into dsFreight, then voucher rows are
' filled from a stored procedure into dsPettyCash, and only then is the report viewer refreshed.
' Both queries share one connection wrapper and one data adapter, and each reassigns the adapter's
' select command before filling.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIPayVoucher
    Dim mycon As New conn
    Dim paytrans As Integer
    Dim pcust As String
    ''' <summary>
    ''' With this constructor paytrans stays 0 and pcust stays Nothing, and those values are what
    ''' fillDT sends to the stored procedure.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    Sub New(ByVal transid As Integer, ByVal pcustomer As String)

        ' This call is required by the designer.
        InitializeComponent()

        paytrans = transid
        pcust = pcustomer
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySqlCommand
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Private Sub UIPayVoucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub fillDT()
        Dim mycom As New MySqlCommand
        Try
            ' The table is cleared before querying so repeated calls replace the rows instead of
            ' appending to them; if the connection fails, the table is left empty.
            dsPettyCash.dtPayVoucher.Clear()
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectPettyCashPaymentVoucher"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ptransid", paytrans)
                    .Parameters.AddWithValue("pcustomer", pcust)
                End With

                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsPettyCash.dtPayVoucher)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
End Class
