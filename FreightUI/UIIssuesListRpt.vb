' Shows an issues report in a report viewer, filled from a MySQL database. On load, the listed
' groups get the Load All button and an immediate report for ID 0. Other users see no data until
' they pick an item in the combo. Each report run clears and refills the company details and
' issues tables through the one shared data adapter, then refreshes the viewer. The current
' norrarixID field is the only filter passed to the issues query.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIIssuesListRpt

    Private mycon As New conn
    Private pStatus As String = "All"
    Private clientid As Integer = 0
    ''' <summary>
    ''' Value sent as pnorrarixID to rptIssues. The Load All button and the privileged load path
    ''' send 0, and combo selection sets it to the chosen item's id.
    ''' </summary>
    Private norrarixID As Integer = 0
    Private bol As String = ""

    Private Sub UIIDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' These groups get the Load All button and an immediate report with norrarixID 0. Other
        ' users see no data until they pick an item.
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
        Dim sticombos As New loadsticombos
        sticombos.loadEmployeeProjects(Me.cboProject, myEmployeeID)
    End Sub

    Private Sub loadEmployeeProjects()
        Dim sticombos As New loadsticombos
        sticombos.loadEmployeeProjects(Me.cboProject, myEmployeeID)
    End Sub

    Private Sub companydetails()
        Dim command As New MySqlCommand

        Try
            ' Clearing first stops rows from earlier runs piling up, because Fill appends to the
            ' table.
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect() = True Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = System.Data.CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = command
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs on success and on error. When connect returns False, no connection was
            ' assigned, so there is nothing to close.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllReports.Click
        ' The ID is reset before reloading, so any earlier combo choice no longer filters the
        ' report.
        norrarixID = 0
        report()
    End Sub

    Private Sub report()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Both tables are filled before RefreshReport, so the viewer reads the data fresh from
        ' this run.
        companydetails()
        fillDT()
        Me.ReportViewer1.RefreshReport()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Public Sub fillDT()
        Dim command As New MySqlCommand
        Try
            DsReports.dtIssues.Clear()

            If mycon.connect() = True Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "rptIssues"
                    .CommandType = System.Data.CommandType.StoredProcedure
                    ' Each call builds a new command, so the parameter is added only once per
                    ' query.
                    .Parameters.AddWithValue("pnorrarixID", norrarixID)
                End With

                MySqlDataAdapter1.SelectCommand = command
                MySqlDataAdapter1.Fill(DsReports.dtIssues)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Requeries before the viewer redraws, using whichever norrarixID is current.
        report()
    End Sub

  Private Sub cboStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProject.SelectedIndexChanged
        ' Items in cboProject must be norrarix objects for this cast to succeed.
        Dim selectedProject As norrarix = CType(cboProject.SelectedItem, norrarix)
        ' Storing the id first matters, because report reads the field through fillDT.
        norrarixID = selectedProject.norrarixid
    report()
  End Sub

End Class
