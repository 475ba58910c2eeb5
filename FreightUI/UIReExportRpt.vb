' Shows re-export reports for one bill of lading and one chosen export. The second constructor
' fills the bill-of-lading box, loads the export choices and selects the one matching the given
' ID. It then runs the refresh handler, which fills typed-dataset tables from stored procedures
' and a text query and redraws both report viewers. Each loader opens the shared connection,
' points the one shared data adapter at a new command, fills its table and closes the connection,
' so loaders must run one after another.
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class UIReExportRpt
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private mycon As New LansaVex.conn
    Private BoL As String
    ''' <summary>
    ''' Export key passed to both per-export procedures; set by the constructor and by each combo
    ''' selection.
    ''' </summary>
    Private exportID As Integer

    Sub New(ByVal bl As String, ByVal v_expID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        txtBOL.Text = bl
        loadExports()
        ' Set before the selection loop, so if no combo item matches v_expID the reports still run
        ' for this ID.
        exportID = v_expID
        For Each x As LansaVex.pkgExport In cboExport.Items
            ' Setting SelectedItem raises SelectedIndexChanged, which copies the item's exportid
            ' into exportID and calls PerformClick.
            If x.exportid = v_expID Then cboExport.SelectedItem = x
        Next
        ' The form is not shown yet, so PerformClick would do nothing; the click handler is called
        ' directly.
        btnRefresh_Click(btnRefresh, EventArgs.Empty)

    End Sub
    ''' <summary>
    ''' All tables are filled before either viewer refreshes, so both render the data just loaded.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        TotalExports()
        Report()
        DriverReport()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()

    End Sub
    Private Sub Report()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        ' Cleared before the try block, so a failed query or connection leaves this table empty
        ' rather than holding the previous export's rows.
        dsOtherExpenses.dtPackagesExport.Clear()
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptSelectPackageReExports"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pbilloflading", txtBoL.Text)
                    .Parameters.AddWithValue("pexportID", exportID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsOtherExpenses.dtPackagesExport)
            End If
        Catch ex As Exception
        Finally
            ' The connection is closed after every fill; each loader calls connect again before
            ' its own query.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub DriverReport()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        dsReports.dtExportDrivers.Clear()
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptSelectPackageReExportDrivers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pbilloflading", txtBoL.Text)
                    .Parameters.AddWithValue("pexportID", exportID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(dsReports.dtExportDrivers)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
	''' <summary>
	''' Keyed by bill of lading alone, so the totals cover the whole bill, not just the selected
	''' export.
	''' </summary>
	Private Sub TotalExports()
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		dsReports.dtTotalExports.Clear()
		Try

			If mycon.connect = True Then
				With cmd
					.Connection = mycon._cn
					.CommandText = "rptSelectTotalBoLExported"
					.CommandType = CommandType.StoredProcedure
					.Parameters.AddWithValue("pBOL", txtBoL.Text)
				End With
				MySqlDataAdapter1.SelectCommand = cmd

				MySqlDataAdapter1.Fill(dsReports.dtTotalExports)
			End If
		Catch ex As Exception

		Finally
			If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
			cmd.Dispose()
		End Try

	End Sub
	Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd

                ' Cleared only after a successful connect; if connecting fails, the previous
                ' company rows stay in the table.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub
    Private Sub txtBOL_TextChanged(sender As Object, e As EventArgs) Handles txtBOL.TextChanged
        ' Only disables the button; it is re-enabled only when an export is selected while the box
        ' holds text.
        If txtBoL.Text.Length = 0 Then
            btnRefresh.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Runs from the viewer's own refresh control and reloads only company details and package
    ''' rows; totals and driver rows keep their last values.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        companydetails()
        Report()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub loadExports()
        With New loadsticombos
            .loadBOLExports(cboExport, txtBOL.Text)
        End With
    End Sub
    Private Sub txtBOL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBOL.KeyUp
        Try
            ' Enter reloads the export choices for the typed bill of lading; choosing one then
            ' triggers the reports.
            If e.KeyData = Keys.Enter Then
                loadExports()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboExport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExport.SelectedIndexChanged
        Try
            ' If the selected item is not a pkgExport, the cast throws and exportID keeps its old
            ' value.
            exportID = CType(cboExport.SelectedItem, LansaVex.pkgExport).exportid
            If txtBoL.Text.Length > 0 Then btnRefresh.Enabled = True Else btnRefresh.Enabled = False
            ' When the button is disabled, PerformClick does not raise Click, so nothing reloads.
            btnRefresh.PerformClick()
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub UIReExportRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        
    End Sub

End Class
