' Imports the first sheet of a chosen Excel workbook into a grid, then writes each grid row to
' MySQL through a stored procedure. Picking a file stores its path and calls the load handler at
' once. The load handler opens an ACE OLE DB connection, fills a DataSet from Sheet1 and binds its
' first table to the grid, enabling the save buttons when rows exist. Saving reads named columns
' from each row into form fields, sends them as parameters, and closes the form once every row has
' run. The sheet's column headers must match the names SaveIntoDB reads.
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIAddMultiClients

#Region "Insert From Excel"

    Private MyConnection As OleDbConnection
    Private ExcelDataSet As DataSet
    Private ExcelAdapter As OleDbDataAdapter
    Private ExcelCmd As OleDbCommand
    Private excelPath As String
    Private oDialog As New OpenFileDialog

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text
            End If
            ' Checked even after a cancelled dialog, so a path left from an earlier pick is loaded
            ' again.
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
                btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub excelConn()
        ' Rebuilt on every load so it points at the current excelPath; Open fails unless the ACE
        ' provider is installed.
        MyConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            excelConn()
            MyConnection.Open()
            ' Only a sheet named Sheet1 is read; if it is missing, Fill throws and the catch shows
            ' the message.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ExcelAdapter.Fill(ExcelDataSet)
            Me.DataGridView1.DataSource = ExcelDataSet.Tables(0)

            ' Save is enabled and file picking locked only when the sheet gave at least one row.
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' Runs after success or failure, so the workbook connection is never left open by this
            ' method.
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

#End Region

    Private con As New conn
    Private cmd As New MySqlCommand
    Private ds As New DataSet
    Private da As New MySqlDataAdapter
    'Variable Declaration for incrementing 
    Private i As Integer = 0
    Private CLIENTNAME As String
    Private CLIENTADDRESS As String
    Private CLIENTCITY As String
    Private CLIENTCOUNTRY As String
    Private CLIENTPOSTCODE As String
    Private CLIENTPHONE As String
    Private CLIENTFAX As String
    Private CLIENTEMAIL As String
    Private CONTACTNAME As String
    Private CONTACTPOSITION As String
    Private CONTACTNUMBER As String

    Private Sub SaveIntoDB()

        Try
            If con.connect = True Then

                ' The loop ends one short of the last index, so the grid's final row is never
                ' sent; with RowCount 5, rows 0 to 3 are inserted.
                For i = 0 To DataGridView1.RowCount - 2
                    ' Convert.ToString turns a null or DBNull cell into an empty string, so blank
                    ' cells reach the procedure as empty text.
                    CLIENTNAME = Convert.ToString(DataGridView1("CLIENTNAME", i).Value)
                    CLIENTADDRESS = Convert.ToString(DataGridView1("CLIENTADDRESS", i).Value)
                    CLIENTCITY = Convert.ToString(DataGridView1("CLIENTCITY", i).Value)
                    CLIENTCOUNTRY = Convert.ToString(DataGridView1("CLIENTCOUNTRY", i).Value)
                    CLIENTPOSTCODE = Convert.ToString(DataGridView1("CLIENTPOSTCODE", i).Value)
                    CLIENTPHONE = Convert.ToString(DataGridView1("CLIENTPHONE", i).Value)
                    CLIENTFAX = Convert.ToString(DataGridView1("CLIENTFAX", i).Value)
                    CLIENTEMAIL = Convert.ToString(DataGridView1("CLIENTEMAIL", i).Value)
                    CONTACTNAME = Convert.ToString(DataGridView1("CONTACTNAME", i).Value)
                    CONTACTPOSITION = Convert.ToString(DataGridView1("CONTACTPOSITION", i).Value)
                    CONTACTNUMBER = Convert.ToString(DataGridView1("CONTACTNUMBER", i).Value)
                    With cmd
                        .Connection = con._cn 'Inserts the data into the database
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "AddClientExcel"
                        ' Names must match the parameters of the AddClientExcel procedure.
                        .Parameters.AddWithValue("pname", CLIENTNAME)
                        .Parameters.AddWithValue("paddress", CLIENTADDRESS)
                        .Parameters.AddWithValue("pcity", CLIENTCITY)
                        .Parameters.AddWithValue("pcountry", CLIENTCOUNTRY)
                        .Parameters.AddWithValue("ppostcode", CLIENTPOSTCODE)
                        .Parameters.AddWithValue("pphone", CLIENTPHONE)
                        .Parameters.AddWithValue("pfax", CLIENTFAX)
                        .Parameters.AddWithValue("pemail", CLIENTEMAIL)
                        .Parameters.AddWithValue("pcontactname", CONTACTNAME)
                        .Parameters.AddWithValue("pcontactposition", CONTACTPOSITION)
                        .Parameters.AddWithValue("pcontactnumber", CONTACTNUMBER)


                        .ExecuteNonQuery()
                        ' The same command object serves every row, so without this the next row
                        ' would add a second set of same-named parameters.
                        .Parameters.Clear()

                    End With
                Next
                ' Reached only when every row succeeded; if one fails, rows already executed stay
                ' in the database and the form stays open.
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
            ' Empties the collection so a later save does not start with this row's parameters.
            cmd.Parameters.Clear()
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            If con._cn IsNot Nothing Then con._cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables file picking on load, since a loaded sheet disables it.
    ''' </summary>
    Private Sub UIAddMultiEmployees_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            btnSelectFile.Enabled = True


        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
        SaveIntoDB()
    End Sub


    Private Sub UIAddMultiEmployees_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

End Class
