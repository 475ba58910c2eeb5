' Shows a deposit slip report for one house bill of lading and logs each print of it. On load, the
' slip rows for the bill given to the constructor are filled into the typed dataset behind
' ReportViewer1, along with company details and currency names. Typing a bill and pressing Enter
' or the button reloads the same tables for the typed bill instead. Each loader points the one
' shared data adapter at a new command and closes the shared connection when it finishes, so each
' step calls connect again.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient


Public Class UIDepositSlip
    ''' <summary>
    ''' All queries share this helper's _cn connection. Every method closes it in Finally, so each
    ''' method calls connect before using it again.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Dim clientid As Integer
    ''' <summary>
    ''' Only the load-time fill reads this. The button path uses the text box instead.
    ''' </summary>
    Dim houseBOL As String
    ''' <summary>
    ''' Set by the second constructor, and again to the typed bill's house each time its slip is shown.
    ''' </summary>
    Dim hseid As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens the slip for a known bill. houseBOL drives the slip shown on load, and myhseid is the
    ''' house a print is logged against until a typed bill replaces it.
    ''' </summary>
    Public Sub New(ByVal hseBL As String, myhseid As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        houseBOL = hseBL
        hseid = myhseid
    End Sub
#Region "Procedures and Functions"
    ''' <summary>
    ''' The slip table is cleared here because Fill appends rows. The company and currency tables
    ''' are cleared inside their own methods. All three must be filled before RefreshReport renders
    ''' them.
    ''' </summary>
    Private Sub reportdata()
        Cursor.Current = Cursors.WaitCursor
        'clear the deposit slip table
        dsFreight.dtDepositSlip.Clear()
        companydetails()
        fillDepositdetails()
        currency()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = cmd
                    ' Without this Clear, each reload would repeat every currency name, because
                    ' Fill adds to the rows already present.
                    dsFreight.dtCurrency.Clear()
                    MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Deposit Slip", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub fillDepositdetails()
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "DepositSlip"
                    .CommandType = CommandType.StoredProcedure
                    ' The slip follows what is in the text box now, not houseBOL.
                    .Parameters.AddWithValue("phouseBL", txtHouseBL.Text)
                    MySqlDataAdapter1.SelectCommand = cmd
                    MySqlDataAdapter1.Fill(dsFreight.dtDepositSlip)
                    ' A print is logged against the house of the bill shown, so its id is looked up.
                    .CommandText = "select norrarixid from norrarix where HouseBillOfLading = @phouseBL"
                    .CommandType = CommandType.Text
                    ' The phouseBL value added above serves this lookup too. A bill with no match
                    ' returns Nothing, so hseid becomes 0 and later prints are logged against
                    ' house 0.
                    hseid = CInt(If(.ExecuteScalar(), 0))
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Deposit Slip", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = cmd
                    dsFreight.dtCompanyDetails.Clear()
                    MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Deposit Slip", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
#End Region

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            reportdata()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        ' An empty box disables the button, so the button cannot run the report for a blank bill.
        If txtHouseBL.Text.Length > 0 Then
            btnReport.Enabled = True
        Else
            btnReport.Enabled = False
        End If
    End Sub

    Private Sub txtHouseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtHouseBL.KeyUp
        ' PerformClick raises no Click while the button is disabled, so pressing Enter on an empty
        ' box does nothing.
        If e.KeyCode = Keys.Enter Then btnReport.PerformClick()
    End Sub

    Private Sub UIDepositSlip_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' Unlike the button path, this fills the slip from houseBOL, which only the second
        ' constructor sets.
        dsFreight.dtDepositSlip.Clear()
        printdeposit()
        companydetails()
        currency()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills only the slip table. Any error is caught here without showing a message.
    ''' </summary>
    Private Sub printdeposit()
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "DepositSlip"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseBL", houseBOL)
                    MySqlDataAdapter1.SelectCommand = cmd
                End If
                MySqlDataAdapter1.Fill(dsFreight.dtDepositSlip)
            End With
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the user prints from the viewer. It records the event against hseid and myuserid,
    ''' sends the name and ID fields blank, and uses the event name to mark this as a deposit
    ''' receipt print.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySqlCommand
        Try
            With cmd
                If mycon.connect Then

                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")

                    .Parameters.AddWithValue("pEventName", "CLIENT DEPOSIT RECEIPT PRINTED")

                    .ExecuteNonQuery()
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Deposit Slip", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
