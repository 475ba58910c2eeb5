' Imports rows from the worksheet named Sheet1 of a chosen Excel workbook and stores each one as
' an ocean shipment record in MySQL. Choosing a file sets the workbook path and loads the sheet
' through OLE DB into a DataSet shown in the grid. Saving then reads from the grid, not the
' workbook. Each row is converted into the class-level fields and passed to the
' addoceanmasterExcel stored procedure through one reused command whose parameters are cleared
' after each call. The grid's column headers must match the names the save routine reads.
Imports System.Data.OleDb
Imports LansaVex
Imports MySql.Data
Imports MySql.Data.MySqlClient
Public Class UIAddMultiBillOfLadingExcel

    Dim MyConnection As System.Data.OleDb.OleDbConnection
    Dim ExcelDataSet As DataSet
    Dim ExcelAdapter As OleDbDataAdapter
    Dim ExcelCmd As OleDbCommand
    Dim excelPath As String
    Private oDialog As New OpenFileDialog
    Dim con As New conn()
    Private cmd As New MySqlCommand
    Private ds As New DataSet
    Private da As New MySqlDataAdapter
    ''' <summary>
    ''' Class-level loop counter, so the per-row error message can report which row failed.
    ''' </summary>
    Dim i As Integer = 0

    ''' <summary>
    ''' Hold the current row's converted values between the conversion block and the command block.
    ''' </summary>
    Dim CONSIGNEE As String
    Dim DDR As Date
    Dim IDFNO As String
    Dim SUBDATE As Date
    Dim ETA As Date
    Dim CONT As String
    Dim STATUS As String
    Dim BILLOFLADING As String
    Dim DESCRIPTION As String
    Dim SHIPPINGLINE As String
    Dim VESSEL As String
    Dim JOBTYPE As String
    Dim LOADINGPORT As String
    Dim PORTCOUNTRY As String


    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog() = DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                ' The path changes only when the dialog returns OK. After a cancel, a file name
                ' already in the box is loaded again from the previous path.
                excelPath = txtFileName.Text
            End If
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
                ' Loads the sheet right away, so choosing a file alone fills the grid.
                btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub excelConn()
        ' The ACE provider treats the first sheet row as column headers by default. Those headers
        ' become the grid column names used when saving.
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            'step 2  open excel connection
            excelConn()
            'step 3 opens excel connection
            MyConnection.Open()
            'step 4  write command from excle.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ' Fill copies the sheet into memory, so closing the connection in Finally leaves the
            ' grid data intact.
            ExcelAdapter.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

    Private Sub SaveIntoDB()
        Try

            If con.connect() Then
                ' Stops one short of the last grid row, which leaves out the empty new-entry row a
                ' DataGridView adds by default.
                For i = 0 To DataGridView1.RowCount - 2
                    Try


                        ' CDate fails on an empty or non-date cell. The catch reports a one-based
                        ' row number (i = 0 shows "Row 1") and skips that row without calling the
                        ' procedure.
                        CONSIGNEE = CStr(DataGridView1.Item("CONSIGNEE", i).Value)
                        DDR = CDate(DataGridView1.Item("DDR", i).Value)
                        IDFNO = CStr(DataGridView1.Item("IDFNO", i).Value)
                        SUBDATE = CDate(DataGridView1.Item("SUBDATE", i).Value)
                        ETA = CDate(DataGridView1.Item("ETA", i).Value)
                        CONT = CStr(DataGridView1.Item("CONTAINERMIX", i).Value)
                        STATUS = CStr(DataGridView1.Item("STATUS", i).Value)
                        BILLOFLADING = CStr(DataGridView1.Item("BILLOFLADING", i).Value)
                        DESCRIPTION = CStr(DataGridView1.Item("DESCRIPTION", i).Value)
                        SHIPPINGLINE = CStr(DataGridView1.Item("SHIPPINGLINE", i).Value)
                        VESSEL = CStr(DataGridView1.Item("VESSEL", i).Value)
                        JOBTYPE = CStr(DataGridView1.Item("JOBTYPE", i).Value)
                        LOADINGPORT = CStr(DataGridView1.Item("LOADINGPORT", i).Value)
                        PORTCOUNTRY = CStr(DataGridView1.Item("PORTCOUNTRY", i).Value)
                    Catch ex As Exception
                        MessageBox.Show("Row " & (i + 1).ToString() & " was not saved: " & ex.Message, "Something went wrong.", MessageBoxButtons.OK)
                        Continue For
                    End Try
                    ' The connection, type and text are set again for each row on the same command
                    ' object.
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addoceanmasterExcel"
                        .Parameters.AddWithValue("pCONSIGNEE", CONSIGNEE)
                        .Parameters.AddWithValue("pDDR", DDR)
                        .Parameters.AddWithValue("pIDFNO", IDFNO)
                        .Parameters.AddWithValue("pSUBDATE", SUBDATE)
                        .Parameters.AddWithValue("pSTATUS", STATUS)
                        .Parameters.AddWithValue("pETA", ETA)
                        .Parameters.AddWithValue("pCONT", CONT)
                        .Parameters.AddWithValue("pBILLOFLADING", BILLOFLADING)
                        .Parameters.AddWithValue("pSHIPPINGLINE", SHIPPINGLINE)
                        .Parameters.AddWithValue("pVESSEL", VESSEL)
                        .Parameters.AddWithValue("pDESCRIPTION", DESCRIPTION)
                        .Parameters.AddWithValue("pJOBTYPE", JOBTYPE)
                        .Parameters.AddWithValue("pLOADINGPORT", LOADINGPORT)
                        .Parameters.AddWithValue("pPORTCOUNTRY", PORTCOUNTRY)
                        .Parameters.AddWithValue("pUserID", ModMain.myuserid)
                        .ExecuteNonQuery()
                        ' Without this, the next row would add a second set of parameters with the
                        ' same names.
                        .Parameters.Clear()
                    End With

                Next

                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch myerror As MySqlException
            ' A database error leaves the loop. Rows already executed stay saved, and clearing
            ' here lets a later attempt start with no leftover parameters.
            cmd.Parameters.Clear()
            If con._cn IsNot Nothing Then con._cn.Close()
            MessageBox.Show(myerror.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub
    Private Sub UIAddMultiEmployees_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only file selection is enabled at startup. The save buttons are enabled after a load
            ' produces rows.
            btnSelectFile.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
        SaveIntoDB()
    End Sub
End Class
