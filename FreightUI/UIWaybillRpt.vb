' Loads the waybill report for one house id into the report datasets and writes a log entry when
' the waybill is printed. On form load and on every viewer refresh, report fills company details,
' the current user's title row and the waybill rows in that order, then redraws the viewer. All
' three loaders share the connection object mycon and the single data adapter, replacing the
' adapter's select command each time, so they must run one after another. The house id comes from
' the constructor and stays fixed for the life of the form.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIWaybillRpt

    Dim mycon As New conn

    ''' <summary>
    ''' House id passed to both the waybill procedure and the print log; it stays 0 when the
    ''' parameterless constructor is used.
    ''' </summary>
    Dim hseid As Integer

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal phseid As Integer)
        InitializeComponent()
        hseid = phseid
    End Sub

    Private Sub UIWaybillRpt_Load(sender As Object, e As EventArgs) Handles Me.Load
        report()

    End Sub

    Sub WayBill()
        Dim mycommand As New MySqlCommand
        ' Cleared before the try, so a failed or skipped query leaves an empty table rather than
        ' rows from an earlier load.
        dsReports.dtWayBill.Clear()
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectWaybillReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pnorrarixid", hseid)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsReports.dtWayBill)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Waybill Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This closes mycon's shared connection, so the next loader must call connect again
            ' before its command can run.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    Sub sysUser()
        Dim mycom As New MySqlCommand
        dsReports.dtLetterUser.Clear()
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectemployeetitle"
                    .CommandType = CommandType.StoredProcedure
                    ' The title row is looked up by the user's full name rather than by an id.
                    .Parameters.AddWithValue("pname", myUserFullName)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
            End If
        Catch ex As Exception
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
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
                ' Unlike the other loaders, this table is cleared only after connect succeeds, so
                ' when connect returns false the earlier company rows remain.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    Private Sub report()
        companydetails()
        sysUser()
        WayBill()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Every viewer refresh reloads all three tables from the database, so the report shows the
    ''' rows as they are now.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub


    ''' <summary>
    ''' The logging error is shown and e.Cancel is never set, so printing goes ahead even when the
    ''' log write fails.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim mycommand As New MySqlCommand
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    ' The house id and the current user id identify the print event, while the
                    ' name and ID fields are sent as empty strings.
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")
                    .Parameters.AddWithValue("pEventName", "WAYBILL PRINTED")
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Waybill Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
End Class
