' Imports a chosen Excel workbook of fixed assets into MySQL. Picking a file stores its path and
' triggers the load step, which reads Sheet1 through the ACE OLE DB provider into a DataSet bound
' to the grid. Saving then walks the grid rows and calls the addAssetsExcel stored procedure once
' per row with the current user id, then closes the form. The steps share form-level fields:
' excelPath links selection to loading, and one MySqlCommand is reused for every row.
Imports System.Data
Imports System.Data.OleDb
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIImportFixedAssetsExcel
    Dim MyConnection As OleDbConnection 'declare connection object
    Dim ExcelDataSet As DataSet 'declare dataset object
    Dim ExcelAdapter As OleDbDataAdapter 'declare adapter
    Dim ExcelCmd As OleDbCommand 'declare command object
    Dim excelPath As String
    Dim oDialog As New OpenFileDialog
    Dim con As New conn
    Dim cmd As New MySqlCommand
    Dim AssetType As String
    Dim AssetDescription As String
    Dim Dept As String
    Dim AssetCode As String
    Dim ds As New DataSet
    Dim da As New MySqlDataAdapter
    Dim i As Integer = 0

    Private Sub UIImportContainerNumbers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub excelConn()
        ' The path is concatenated straight into the connection string, so excelPath must be set
        ' by file selection before this runs.
        MyConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog() = DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text
            End If
            'enable load file
            If txtFileName.TextLength > 0 Then btnLoadFile.Enabled = True
            ' PerformClick does nothing on a disabled button, so loading starts only once a file
            ' name has enabled it.
            btnLoadFile.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            excelConn() 'call connection function
            MyConnection.Open() 'open connection
            ' The provider treats the sheet's first row as headers by default, which supplies the
            ' column names the save step looks up.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection) 'select worksheet
            Dim da As New OleDbDataAdapter(ExcelCmd) 'do the select with our adapter
            ExcelDataSet = New DataSet
            da.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            MyConnection.Close()
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                ' Disabling selection keeps the grid tied to the file already loaded.
                btnSelectFile.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' This runs again after the normal Close, so the connection is also released when Fill
            ' throws.
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click

        Try
            ' When connect returns False, nothing is saved and no message is shown.
            If con.connect = True Then
                ' Stopping at RowCount - 2 skips the grid's last row, e.g. 5 data rows plus the
                ' blank new row give RowCount 6 and indexes 0 to 4.
                For i = 0 To DataGridView1.RowCount - 2
                    ' A missing header throws here, and rows already sent stay saved because each
                    ' call commits on its own.
                    Dept = DataGridView1.Item("DEPARTMENT", i).Value.ToString
                    AssetCode = DataGridView1.Item("ASSETNUMBER", i).Value.ToString
                    AssetType = DataGridView1.Item("ASSETTYPE", i).Value.ToString
                    AssetDescription = DataGridView1.Item("ASSETDESCRIPTION", i).Value.ToString
                    With cmd
                        .Parameters.Clear()
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addAssetsExcel"
                        .Parameters.AddWithValue("pDescription", AssetDescription)
                        .Parameters.AddWithValue("pDepartment", Dept)
                        .Parameters.AddWithValue("pAssetType", AssetType)
                        .Parameters.AddWithValue("pAssetCode", AssetCode)
                        .Parameters.AddWithValue("pUserID", myuserid)
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                btnSaveInDB.Enabled = False

                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' The database connection is closed on success and on failure.
            If con._cn IsNot Nothing Then con._cn.Close()
        End Try
    End Sub

End Class
