' Shows a client email audit report in a report viewer by filling two dataset tables from MySQL
' and then refreshing the viewer. The ClientID field is the shared filter: the client combo box
' sets it, the all-reports button resets it to 0, and both fill routines pass it to their stored
' procedure. Each report path reloads company details first, then the audit rows, and refreshes
' the viewer only after both tables are filled. The whole-list path runs on load for the listed
' groups, on combo changes and on viewer refresh. The date-range path runs when the "to" picker
' closes.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIClientEmailAuditRpt
    Dim mycon As New conn
    Dim pStatus As String = "All"
    Dim ClientID As Integer = 0
    Dim bol As String = ""

    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only these groups get the full client list, the all-reports button and an immediate
        ' report with ClientID 0. Other users get their employee project list and no report until
        ' they pick an entry.
        If UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Accounts" Or UserGroup = "Admin" Or UserGroup = "Operations Manager" Then
            loadProjects()
            btnAllReports.Visible = True
            report()
        Else
            loadEmployeeProjects()
            btnAllReports.Visible = False


        End If


    End Sub


    Private Sub loadProjects()
        Dim loadstiCombos As New loadsticombos
        loadstiCombos.loadclientNames(cboProject)
    End Sub
    Private Sub loadEmployeeProjects()
        Dim loadstiCombos As New loadsticombos
        loadstiCombos.loadEmployeeProjects(cboProject, myEmployeeID)
    End Sub

    Private Sub companydetails()
        Dim com As New MySqlCommand
        Try
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = com
            End If

            ' Cleared before filling so the table holds only this query's rows.
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' com.Connection stays Nothing when connect fails, so the close is skipped. Otherwise
            ' it closes even after a failed fill.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnAllReports.Click
        ClientID = 0
        report()
    End Sub
    Private Sub report()

        Cursor.Current = Cursors.WaitCursor
        companydetails()
        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub reportPeriod()

        Cursor.Current = Cursors.WaitCursor
        companydetails()
        fillDTPeriod()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

    Sub fillDT()
        Dim com As New MySqlCommand

        Try
            DsReports.dtEmailAudit.Clear()
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "SelectClientMailAudits"
                    .CommandType = CommandType.StoredProcedure
                    ' The value is whatever the combo box or all-reports button last set, starting
                    ' at 0.
                    .Parameters.AddWithValue("pClientID", ClientID)
                End With
                MySqlDataAdapter1.SelectCommand = com
            End If
            MySqlDataAdapter1.Fill(DsReports.dtEmailAudit)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub
    Sub fillDTPeriod()
        Dim com As New MySqlCommand

        Try
            DsReports.dtEmailAudit.Clear()
            If mycon.connect Then
                With com
                    .Connection = mycon._cn
                    .CommandText = "SelectOpenClientMailAuditsByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day, so a picker showing 14:30 is sent as 00:00 of
                    ' that same day, for both bounds.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", ClientID)
                End With
                MySqlDataAdapter1.SelectCommand = com
            End If
            MySqlDataAdapter1.Fill(DsReports.dtEmailAudit)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProject.SelectedIndexChanged
        Try
            ' A selected item that is not a client makes the cast throw. The empty Catch then
            ' leaves ClientID unchanged and skips the report.
            ClientID = CType(cboProject.SelectedItem, client).clientid

            report()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        ' Runs when the "to" calendar drop-down closes, and reads both pickers' current values.
        reportPeriod()
    End Sub
End Class
