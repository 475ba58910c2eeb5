' Shows a payment receipt for a shipping agent. On load it fills company details and the receipt
' lines for the given payment id into dsFreight, then refreshes the report viewer. Both loaders
' share one data adapter by swapping its SelectCommand. Failures appear in a MsgBox and are not
' raised, so the viewer still refreshes.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIShipperReceipt
    Dim mycon As New conn
    Private invid As Integer
    Private paymentid As Integer
    ''' <summary>
    ''' With this constructor paymentid stays 0, so the receipt procedure is called with 0.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal ppaymentid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        paymentid = ppaymentid
    End Sub
    Public Sub New(ByVal ppaymentid As Integer, ByVal invoiceid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.paymentid = ppaymentid
        invid = invoiceid
    End Sub

    ''' <summary>
    ''' Both tables are filled before the refresh, so the viewer renders them with data already in
    ''' place.
    ''' </summary>
    Private Sub UIReceipt_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Call companydetails()
        Call fillReceiptdetails()
        Me.ReportViewer1.RefreshReport()

    End Sub

    Sub fillReceiptdetails()
        Dim cmd As New MySqlCommand
        Try
            ' If connect returns False the procedure is not run and the receipt table gets no
            ' rows.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "shippingagentreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name is passed as written and must match the procedure's own
                    ' parameter name.
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtShipperReceipt)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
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
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed only when it was assigned, which happens only after connect
            ' succeeded.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


End Class
