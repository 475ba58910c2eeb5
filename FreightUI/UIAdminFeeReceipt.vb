' Loads the data for a receipt report and then shows it. On form load it fills three tables of the
' typed dataset: company details, the receipt rows for one payment id, and currency names. All
' three fills go through one shared MySQL data adapter, and the report viewer is refreshed after
' them. Each fill runs only when mycon.connect returns True, shows any exception in a message box,
' and closes the connection and disposes the command in its Finally block.
Imports MySql.Data.MySqlClient
Public Class UIAdminFeeReceipt
    Private mycon As New LansaVex.conn
    ''' <summary>
    ''' Set only by the constructor that takes a payment id; with the parameterless constructor it
    ''' stays 0, and 0 is what gets passed to the stored procedure.
    ''' </summary>
    Private paymentid As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal ppaymentid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.paymentid = ppaymentid

    End Sub

    ''' <summary>
    ''' The fills run one after another, and each replaces MySqlDataAdapter1's SelectCommand. The
    ''' report refreshes only after all of them, so a fill that fails just leaves its table without
    ''' new rows.
    ''' </summary>
    Private Sub UIReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        companydetails()
        fillReceiptdetails()
        currency()
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub currency()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect() = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Receipt", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This closes mycon's shared connection, which is why every fill calls mycon.connect
            ' again before it builds its command.
            If mycom.Connection IsNot Nothing Then
                mycom.Connection.Close()
            End If
            mycom.Dispose()
        End Try
    End Sub
    Public Sub fillReceiptdetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect() = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "freightreceiptdetails"
                    .CommandType = CommandType.StoredProcedure
                    ' The value is bound to the stored procedure's ppaymentid parameter by name.
                    .Parameters.AddWithValue("ppaymentid", Me.paymentid)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtFreightReceipt)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Receipt", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mycom.Connection IsNot Nothing Then
                mycom.Connection.Close()
            End If
            mycom.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect() = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Receipt", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mycom.Connection IsNot Nothing Then
                mycom.Connection.Close()
            End If
            mycom.Dispose()
        End Try
    End Sub
End Class
