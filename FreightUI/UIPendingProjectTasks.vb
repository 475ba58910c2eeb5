' A Windows form that shows a project-task report, either for all pending tasks or for one chosen
' project. On load it fills the customer combo and runs the pending report. Picking a customer
' lists that client's projects, and clicking a project reruns the report for that project's id.
' Each run reloads company details and a one-row title table from prjtit, fills dtProjectTasks and
' refreshes ReportViewer1. prjID is the shared switch: zero means the pending report, any other
' value means the per-project report.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Public Class UIPendingProjectTasks
    Dim mycon As New LansaVex.conn
    Private pType As String
    Private clientid As Integer = 0
    Private productid As Integer = 0
    Private bol As String = ""
    ''' <summary>
    ''' Report title, either "Pending" or the first column of the chosen project row; bankName
    ''' copies it into dtBankName.
    ''' </summary>
    Private prjtit As String = ""
    Private clID As Integer = 0
    ''' <summary>
    ''' Id of the chosen project, read from subitem 3 of a list row; zero selects the pending report
    ''' when the viewer refreshes.
    ''' </summary>
    Private prjID As Integer = 0

    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadCustomers()
        report()
    End Sub
    Private Sub loadCustomers()
        Try
            Dim stiloader As New loadsticombos
            stiloader.loadclients(cboCustomers)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomers.SelectedIndexChanged
        ' The combo items are LansaVex.client objects. Choosing one only reloads the project list,
        ' and the report stays as it is until a project is clicked.
        clID = CType(cboCustomers.SelectedItem, LansaVex.client).clientid
        fill_Listview3()
    End Sub

    Private Sub lvProjects_Click(sender As Object, e As EventArgs) Handles lvProjects.Click
        Try
            ' SelectedItems(0) throws when nothing is selected, and the empty Catch turns such a
            ' click into a no-op.
            With lvProjects.SelectedItems(0)
                ' Subitem 3 is the norrarixid that fill_Listview3 adds last.
                prjID = CInt(.SubItems(3).Text)
                prjtit = .SubItems(0).Text
            End With
            reportByProject()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub fill_Listview3()
        Dim fCount As Integer = 0
        Dim searchlist As ArrayList
        ' The query object is built around a client carrying clID, and selectHousebyClienID is
        ' then called on it.
        Dim searchedprojects As New LansaVex.norrarix(0, New LansaVex.client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing), "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", Nothing, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        ' The list is cleared before the query, so an empty or failed search leaves no stale
        ' projects behind.
        lvProjects.Items.Clear()
        Try
            searchlist = searchedprojects.selectHousebyClienID
            ' selectHousebyClienID has already shown its error.
            If searchlist Is Nothing Then Exit Sub
            For Each A As Object In searchlist
                Dim i As LansaVex.norrarix
                i = CType(A, LansaVex.norrarix)
                ' Columns are bill of lading, job description, notify and id, at indexes 0 to 3,
                ' which the click handlers rely on.
                Dim item As New ListViewItem(i.billoflading)
                With item.SubItems
                    .Add(i.JobDescription.ToString)
                    .Add(i.notify)
                    .Add(i.norrarixid)
                End With
                item.Tag = i
                Me.Tag = i
                lvProjects.Items.Add(item)
                fCount += 1
            Next
            ' With exactly one project it becomes the current project without a click. A later
            ' refresh or double-click then uses it, but the report is not rerun here.
            If lvProjects.Items.Count = 1 Then
                With Me.lvProjects.Items(0)
                    prjID = CInt(.SubItems(3).Text)
                    prjtit = .SubItems(0).Text
                End With
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub companydetails()

        Dim scmd As New MySqlCommand
        Try
            ' The table is cleared first so that repeated runs do not pile up rows.
            Me.DsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = scmd
                MySqlDataAdapter1.Fill(Me.DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' If connect returned False, the command never got a connection, hence the check
            ' before closing.
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()

        End Try
    End Sub
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor
        ' The title is forced to "Pending", but prjID is left alone, so a later viewer refresh may
        ' still pick the per-project report.
        prjtit = "Pending"
        bankName()
        companydetails()
        fillDT()
        Me.ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' prjtit is kept from the clicked row, so the title shows that project.
    ''' </summary>
    Private Sub reportByProject()
        Cursor.Current = Cursors.WaitCursor

        bankName()
        companydetails()
        fillDTByProject()

        Me.ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

    Sub fillDT()
        Dim scmd As New MySqlCommand
        Try

            Me.DsReports.dtProjectTasks.Clear()

            If mycon.connect Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "selectPendingprojecttask"
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = scmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtProjectTasks)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub

    Sub fillDTByProject()
        Dim scmd As New MySqlCommand
        Try

            Me.DsReports.dtProjectTasks.Clear()

            If mycon.connect Then
                With scmd
                    .Connection = mycon._cn
                    .CommandText = "selectProjectTaskRpt"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name must match the stored procedure's parameter.
                    .Parameters.AddWithValue("pNorrarixID", prjID)
                End With
                MySqlDataAdapter1.SelectCommand = scmd
                MySqlDataAdapter1.Fill(Me.DsReports.dtProjectTasks)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If scmd.Connection IsNot Nothing Then scmd.Connection.Close()
            scmd.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' For an Integer, Nothing equals 0, so a project id of 0 also gets the pending report.
        If prjID = Nothing Then
            report()
        Else
            reportByProject()
        End If

    End Sub

    Private Sub lnkPendingTasks_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPendingTasks.LinkClicked
        Try
            ' Clearing prjID makes later viewer refreshes show the pending report again.
            prjID = Nothing
            prjtit = "Pending"
            report()
        Catch ex As Exception

        End Try
    End Sub

    Sub bankName()
        Try

            ' Cleared and then given a single row whose bankName column carries the report title.
            DAccounting.dtBankName.Clear()

            Dim objDataColumn As DataColumn = DAccounting.Tables("dtbankName").Columns(0)
            Dim objDataRow As DataRow = DAccounting.Tables("dtbankName").NewRow
            objDataRow.Item("bankName") = prjtit
            DAccounting.dtBankName.Rows.Add(objDataRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub lvProjects_DoubleClick(sender As Object, e As EventArgs) Handles lvProjects.DoubleClick
        Try
            ' These three groups open UIProjectTask without an employee id, and all other users
            ' pass myEmployeeID. prjID may still be 0 if no project was chosen.
            If UserGroup = "Admin" Or UserGroup = "Boss" Or UserGroup = "Operations Manager" Then
                Dim form As New UIProjectTask(prjID, prjtit)
                form.ShowDialog()
            Else
                Dim form As New UIProjectTask(prjID, myEmployeeID, prjtit)
                form.ShowDialog()
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
