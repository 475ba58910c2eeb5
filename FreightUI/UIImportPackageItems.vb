' Lets the user pick an Excel workbook, loads its "Sheet1" worksheet into a grid through the ACE
' OLE DB provider, then sends each grid row to MySQL through the AddExcelItems stored procedure.
' The grid is the state shared by loading and saving, and the buttons enforce the order: choosing
' a file enables loading, and a load that yields rows enables saving while locking file selection.
' Every saved row carries the same package ID.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class UIImportPackageItems
    Dim MyConnection As OleDbConnection
    Dim ExcelDataSet As DataSet
    Dim ExcelAdapter As OleDbDataAdapter
    Dim ExcelCmd As OleDbCommand
    Dim excelPath As String

    Dim oDialog As New OpenFileDialog
    Dim con As New LansaVex.conn
    Dim cmd As New MySqlCommand
    Dim description As String
    Dim volume As Decimal
    Dim PackageQty As Decimal

    ''' <summary>
    ''' Stays 1 unless the constructor taking a package ID is used.
    ''' </summary>
    Dim packageID As Integer = 1
    Dim containerstamp As Date
    Dim tariffcode As String

    Dim composition As String
    Dim sapcode As String
    Dim packageDescription As String
    Dim PackageType As String
    Dim qty As Integer

    Dim ds As DataSet = New DataSet
    Dim da As MySqlDataAdapter = New MySqlDataAdapter()
    Dim i As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(pkgID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        packageID = pkgID

    End Sub

    Private Sub UIImporttariffcodes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub excelConn()
        ' The data source comes from excelPath, which only btnSelectFile_Click sets, so this must
        ' run after a file has been chosen.
        MyConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub
    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog() = DialogResult.OK Then
                txtFileName.Text = oDialog.FileName()
                excelPath = txtFileName.Text
            End If
            ' Cancelling the dialog keeps an earlier file name, so loading stays enabled for the
            ' previous file.
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            excelConn()
            MyConnection.Open()
            ' The header row supplies the column names that the save step looks up: COMPOSITION,
            ' DESCRIPTION and QTY.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ExcelAdapter.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)

            MyConnection.Close()
            ' Locking file selection keeps the loaded grid tied to the chosen file.
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                btnSelectFile.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Sheet Load Error")
        Finally
            If MyConnection IsNot Nothing Then
                MyConnection.Close()
            End If
        End Try
    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
        Try
            If con.connect = True Then
                ' Stopping at RowCount - 2 skips the grid's trailing new-row line. For example, 5
                ' data rows plus that line give a RowCount of 6, so i runs from 0 to 4.
                For i = 0 To DataGridView1.RowCount - 2
                    Try
                        ' Row 0 is always sent, and the first later row with a blank COMPOSITION
                        ' ends the import.
                        If i > 0 And String.IsNullOrEmpty(Convert.ToString(DataGridView1.Item("COMPOSITION", i).Value)) Then
                            Exit For
                        End If

                    Catch ex As Exception

                    End Try
                    'Defined Packages to Register
                    composition = DataGridView1.Item("COMPOSITION", i).Value.ToString()

                    description = DataGridView1.Item("DESCRIPTION", i).Value.ToString()
                    ' A non-numeric QTY throws here and stops the loop, but rows already sent stay
                    ' in the database.
                    qty = DataGridView1.Item("QTY", i).Value

                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "AddExcelItems"
                        ' The command object is reused for every row, so the previous row's
                        ' parameters are cleared first.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("pPackageID", packageID)
                        .Parameters.AddWithValue("pdescription", description)
                        .Parameters.AddWithValue("pcomposition", composition)
                        .Parameters.AddWithValue("pqty", qty)
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    End With

                Next

                ' If con.connect returns False, nothing is saved and no message is shown.
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' The MySQL connection is closed whether the save succeeded or failed.
            con._cn.Close()
        End Try


    End Sub
    Function addQoute(ByVal str As String) As String

        str = Trim(str)
        ' Trims the text and wraps it in single quotes, so " ab " becomes "'ab'".
        Return "'" & str & "'"
    End Function


End Class
