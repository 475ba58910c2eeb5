' Fills two report datasets and refreshes the report viewer. On load it shows a fumigation
' reference. When OK is clicked it stores the entered bill of lading and writes one fumigation row
' from the form fields. It then loads manifest shippers for that bill through a stored procedure
' before refreshing again.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIFumigationRpt
    Dim ref As String
    Dim mycon As New conn
    ''' <summary>
    ''' Stays empty until OK copies the text box into it, so fillBOL only filters by the user's bill
    ''' after that assignment.
    ''' </summary>
    Dim BL As String = ""
    Private Sub UIFumigationRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refNo()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub refNo()
        Dim com As New company
        txtRefNo.Text = com.fumigationRef
    End Sub
    Public Sub Fumigation()
        Dim dc As System.Data.DataColumn
        Dim dr As System.Data.DataRow
        Try
            ' Clearing first leaves exactly one row per run; any exception is caught with no
            ' message.
            DsReports.dtFumigation.Clear()
            dc = DsReports.Tables("dtFumigation").Columns(0)
            dr = DsReports.Tables("dtFumigation").NewRow
            dr.Item("Reference") = txtRefNo.Text
            dr.Item("Date") = dtpDate.Value.Date
            dr.Item("exposureTime") = txtExposure.Text
            dr.Item("Chemical") = txtChemical.Text
            DsReports.dtFumigation.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    Sub fillBOL()
        Dim Scom As New MySqlCommand
        Try
            Me.DsFreight.dtManifestShippers.Clear()
            If mycon.connect = True Then
                With Scom
                    .Connection = mycon._cn
                    .CommandText = "selectmanifestansShippers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBOL", BL)
                End With
                MySqlDataAdapter1.SelectCommand = Scom
                Me.MySqlDataAdapter1.Fill(Me.DsFreight.dtManifestShippers)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Shippers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs whether or not the fill succeeded; when connect returned false no connection
            ' was assigned, so nothing is closed.
            If Scom.Connection IsNot Nothing Then Scom.Connection.Close()
            Scom.Dispose()
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        BL = txtMasterBillofLading.Text
        reports()
    End Sub
    Private Sub reports()
        Call Fumigation()
        Call fillBOL()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
