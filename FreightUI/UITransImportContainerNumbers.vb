' Imports container numbers from a workbook into shipment records. The user picks a file, loads
' its Sheet1 into the grid, and then saves it. Selecting a file enables loading. Loading enables
' saving and locks file selection. Saving reads the ContainerNumber and ContainerType columns from
' each grid row and calls a stored procedure once per row, passing the master and log ids given to
' the constructor.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UITransImportContainerNumbers
    Dim MyConnection As OleDbConnection
    Dim ExcelDataSet As DataSet
    Dim ExcelAdapter As OleDbDataAdapter
    Dim ExcelCmd As OleDbCommand
    ''' <summary>
    ''' Set only by the file dialog and read by excelConn when it builds the connection string.
    ''' </summary>
    Dim excelPath As String
    Dim oDialog As New OpenFileDialog

    Dim con As New conn
    Dim cmd As New MySqlCommand

    'Import values to save
    Dim volume As Decimal
    Dim grossweight As Decimal
    Dim PackageQty As Decimal
    Dim masterid As Integer = 0
    Dim containerstamp As DateTime
    Dim containernumber As String
    Dim containertype As String
    Dim sealnumber As String
    Dim containerstatus As String
    Dim packageDescription As String
    Dim PackageType As String
    Dim ds As New DataSet
    Dim da As New MySqlDataAdapter
    Dim i As Integer = 0
    Dim LogId As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The ids given here go to every stored procedure call; the parameterless constructor leaves
    ''' both at 0.
    ''' </summary>
    Public Sub New(ByVal msterID As Integer, ByVal lgId As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        masterid = msterID
        LogId = lgId

    End Sub

    Private Sub UIImportContainerNumbers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub excelConn()
        ' A new connection is built on each call, so loading again after a failure starts fresh.
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text

            End If

            ' Cancelling the dialog still enables loading if an earlier path remains in the text
            ' box.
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

            ' Only the sheet named Sheet1 is read, and its header row supplies the column names
            ' that saving looks up.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ExcelAdapter.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            MyConnection.Close()

            ' File selection is locked once rows are loaded, so only this data can be saved.
            If DataGridView1.RowCount > 0 Then

                btnSaveInDB.Enabled = True
                btnSelectFile.Enabled = False

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' Also runs after a successful load; closing an already closed connection does
            ' nothing.
            If MyConnection IsNot Nothing Then
                MyConnection.Close()
            End If
        End Try

    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
        Try

            SaveContainerOnlyIntoDB()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub SaveContainerOnlyIntoDB()
        Try

            ' If connect returns False, nothing is saved and no message appears.
            If con.connect Then

                ' Stops one short of the last grid row, which is the blank new-row entry when the
                ' grid allows adding rows; with 5 rows, i runs 0 to 3.
                For i = 0 To DataGridView1.RowCount - 2

                    containernumber = DataGridView1.Item("ContainerNumber", i).Value.ToString
                    containertype = DataGridView1.Item("ContainerType", i).Value.ToString

                    ' An empty container number ends the import, so rows after the first blank are
                    ' never saved.
                    If containernumber = "" Then
                        Exit For
                    End If

                    With cmd

                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addshipmentcontainersOnly"

                        ' The same command is reused for every row, so its parameters must be
                        ' cleared or this row would add a second set.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("pmasterid", Me.masterid)
                        .Parameters.AddWithValue("pcontainernumber", Me.containernumber)
                        .Parameters.AddWithValue("pcontainertype", Me.containertype)
                        .Parameters.AddWithValue("pLogID", Me.LogId)
                        ' Each row is committed by its own call with no transaction, so rows sent
                        ' before an error stay saved.
                        .ExecuteNonQuery()

                    End With

                Next

                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False

                Me.Close()

            End If
        Catch ex As Exception
            If con._cn IsNot Nothing Then con._cn.Close()
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Trims and then wraps in single quotes, so " A1 " becomes 'A1'.
    ''' </summary>
    Function addQoute(ByVal str As String) As String
        str = Trim(str)
        Return "'" & str & "'"
    End Function

End Class
