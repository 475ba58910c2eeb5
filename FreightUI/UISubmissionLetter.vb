' Builds a submission-letter report for one bill of lading and shows it in ReportViewer1. The bill
' of lading comes from the constructor or the text box. On refresh, report() fills three datasets
' through the shared MySqlDataAdapter1: company details, the letter rows from the LetterSubmission
' procedure, and the signer's title from selectemployeetitle. Signed must be set before sysUser
' runs.
Imports MySql.Data.MySqlClient
Imports LansaVex


Public Class UISubmissionLetter
    Dim mycon As New conn
    Dim hseid As Integer
    ''' <summary>
    ''' Bill of lading sent as pbillofLading, set by the constructor or on each refresh.
    ''' </summary>
    Dim vBL As String

    ''' <summary>
    ''' Employee name sent as pname; report() assigns it just before sysUser.
    ''' </summary>
    Dim Signed As String = ""

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal BL As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vBL = BL
    End Sub

    Private Sub SubmissionLetter()
        Dim cmd As New MySqlCommand

        ' Cleared before the fill so repeated refreshes replace rows instead of appending them.
        dsReports.dtSubmissionLetter.Clear()
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "LetterSubmission"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pbillofLading", vBL)

                End With
                ' The one adapter serves all three loaders, so each swaps in its own
                ' SelectCommand.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtSubmissionLetter)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closes the connection whether or not the fill succeeded.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    Private Sub sysUser()
        Dim cmd As New MySqlCommand

        dsReports.dtLetterUser.Clear()
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectemployeetitle"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pname", Signed)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Cleared only after a successful connect, so old company rows stay if connecting
                ' fails.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Exceptions raised while building the report are swallowed here without a message.
        vBL = txtBillofLading.Text
        Try
            If txtBillofLading.Text = "" Then
                Exit Sub
            End If

            report()

        Catch ex As Exception

        End Try

    End Sub

    Sub Dates()
        Try
            Dim dr As DataColumn = dsOtherExpenses.Tables("dtDates").Columns(0)
            Dim da As DataRow
            ' The row is created before Clear; being detached, it survives the clear, leaving the
            ' table one row.
            da = dsOtherExpenses.Tables("dtDates").NewRow

            dsOtherExpenses.dtDates.Clear()

            da("datefrom") = dtpDate.Value.Date
            dsOtherExpenses.dtDates.Rows.Add(da)


        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub txtBillofLading_TextChanged(sender As Object, e As EventArgs) Handles txtBillofLading.TextChanged
        Try
            ' Mirrors the empty-text check in btnRefresh_Click.
            If txtBillofLading.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub report()
        companydetails()
        SubmissionLetter()

        ' With no employee picked, the letter is signed by myUserFullName.
        If (cboEmployees.Text = "") Then
            Signed = myUserFullName
        Else
            Signed = cboEmployees.Text
        End If

        sysUser()
        ' Runs last so the viewer binds all three freshly filled tables.
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub UISubmissionLetter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim stiload As New loadsticombos
        stiload.loademployees(cboEmployees)
    End Sub
End Class
