' Imports the first worksheet of an Excel workbook the user picks, shows it in a grid, and writes
' the grid rows to a MySQL database, one command per row. Picking a file loads it at once through
' the ACE OLE DB provider, and the workbook connection is opened only for the single fill.
' btnSaveInDB adds shipment containers under the master id given to the constructor through a
' stored procedure, while btnSaveContainers adds accounts with sub accounts through another. Every
' save routine reuses the one shared MySqlCommand and the row fields below as scratch space, shows
' a success message, and closes the form.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class UIAddMultiAccounts
    Private MyConnection As OleDbConnection
    Private ExcelDataSet As DataSet
    Private ExcelAdapter As OleDbDataAdapter
    Private ExcelCmd As OleDbCommand
    Private excelPath As String
    Private oDialog As New System.Windows.Forms.OpenFileDialog
    Private con As New LansaVex.conn
    Private cmd As New MySqlCommand
    Private accountBalance As Decimal
    Private grossweight As Decimal
    Private PackageQty As Decimal
    ''' <summary>
    ''' Master id written with every container row; it stays 1 unless the constructor that takes an
    ''' id is used.
    ''' </summary>
    Private masterid As Integer = 1
    Private containerstamp As Date
    Private accountname, accountType, Currency, containerstatus, packageDescription, PackageType, Description, SubAccountname As String
    Private Taxable As Integer
    Private accountNumber As String
    Private ds As New DataSet
    Private da As New MySqlDataAdapter
    ''' <summary>
    ''' Class-level loop counter shared by all the save loops, so it holds the last row index after
    ''' any of them runs.
    ''' </summary>
    Private i As Integer = 0
    Sub New()
        InitializeComponent()
    End Sub
    Sub New(msterID As Integer)
        InitializeComponent()
        masterid = msterID
    End Sub

    Private Sub UIImportaccountnames_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' No HDR setting is given, so the provider's default treats the sheet's first row as column
    ''' headers; the save routines rely on those header names ("accountname", "Currency" and so on)
    ''' to find grid columns.
    ''' </summary>
    Private Sub excelConn()
        MyConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    ''' <summary>
    ''' Any earlier path left in txtFileName still triggers a reload even when the dialog is
    ''' cancelled, because the length check runs whatever the dialog returns.
    ''' </summary>
    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text
            End If
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
                btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole of [Sheet1$], so a workbook without a sheet of that exact name fails here
    ''' and only its message is shown.
    ''' </summary>
    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            excelConn()
            MyConnection.Open()
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            Dim ExcelAdapter As New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ExcelAdapter.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            ' Saving is only enabled once rows exist, and file selection is locked so the grid
            ' cannot be swapped mid-import; Closing re-enables btnLoadFile.
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closing in Finally releases the workbook file whether or not the fill succeeded,
            ' since the DataSet keeps its own copy of the rows.
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try

    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
        SaveIntoDB()
    End Sub
    ''' <summary>
    ''' Inserts one shipmentcontainers row per grid row with inline SQL, stamping each with today's
    ''' date as "yyyy-MM-dd" and packageN fixed at 0.
    ''' </summary>
    Private Sub SaveByText()
        Try
            If con.connect Then
                ' RowCount - 2 leaves out the last grid row, which is the empty new-row line when
                ' the grid allows adding rows; with 5 rows shown, indexes 0 to 3 are saved.
                For i = 0 To DataGridView1.RowCount - 2
                    accountname = DataGridView1.Item("accountname", i).Value.ToString
                    accountType = DataGridView1.Item("accountType", i).Value.ToString
                    Currency = DataGridView1.Item("Currency", i).Value.ToString
                    ' Cell values are converted implicitly to Decimal, so an empty or non-numeric
                    ' cell throws and lands in the Catch; rows already inserted stay, since no
                    ' transaction wraps the loop.
                    grossweight = DataGridView1.Item("grossweight", i).Value
                    containerstatus = DataGridView1.Item("containerstatus", i).Value.ToString
                    accountBalance = DataGridView1.Item("accountBalance", i).Value
                    packageDescription = DataGridView1.Item("packageDescription", i).Value.ToString
                    PackageQty = DataGridView1.Item("PackageQty", i).Value
                    PackageType = DataGridView1.Item("PackageType", i).Value
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.Text
                        .CommandText = "INSERT INTO shipmentcontainers(masterid,accountname,packageN,grossweight,accountType,Currency,containerstatus,containerstamp,accountBalance,packageDescription,PackageQty,PackageType) VALUES(@masterid, @accountname, 0, @grossweight, @accountType, @Currency, @containerstatus, @containerstamp, @accountBalance, @packageDescription, @PackageQty, @PackageType)"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@masterid", masterid)
                        .Parameters.AddWithValue("@accountname", Trim(accountname))
                        .Parameters.AddWithValue("@grossweight", grossweight)
                        .Parameters.AddWithValue("@accountType", Trim(accountType))
                        .Parameters.AddWithValue("@Currency", Trim(Currency))
                        .Parameters.AddWithValue("@containerstatus", Trim(containerstatus))
                        .Parameters.AddWithValue("@containerstamp", Now.ToString("yyyy-MM-dd"))
                        .Parameters.AddWithValue("@accountBalance", accountBalance)
                        .Parameters.AddWithValue("@packageDescription", Trim(packageDescription))
                        .Parameters.AddWithValue("@PackageQty", PackageQty)
                        .Parameters.AddWithValue("@PackageType", Trim(PackageType))
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the addshipmentcontainers procedure once per grid row; parameters bind by name, so
    ''' their names must match the procedure's declared parameters.
    ''' </summary>
    Private Sub SaveIntoDB()
        Try
            If con.connect Then
                For i = 0 To DataGridView1.RowCount - 2
                    accountname = DataGridView1.Item("accountname", i).Value.ToString
                    accountType = DataGridView1.Item("accountType", i).Value.ToString
                    Currency = DataGridView1.Item("Currency", i).Value.ToString
                    grossweight = DataGridView1.Item("grossweight", i).Value
                    containerstatus = DataGridView1.Item("containerstatus", i).Value.ToString
                    accountBalance = DataGridView1.Item("accountBalance", i).Value
                    packageDescription = DataGridView1.Item("packageDescription", i).Value.ToString
                    PackageQty = DataGridView1.Item("PackageQty", i).Value
                    PackageType = DataGridView1.Item("PackageType", i).Value
                    ' A blank name cell comes through as "" because DBNull's ToString is empty, so
                    ' the first nameless row ends the import; with names in rows 0 to 2 and row 3
                    ' blank, three procedure calls are made and later rows are ignored.
                    If accountname = "" Then
                        Exit For
                    End If
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addshipmentcontainers"
                        .Parameters.AddWithValue("ppmasterid", masterid)
                        .Parameters.AddWithValue("paccountname", accountname)
                        .Parameters.AddWithValue("paccountType", accountType)
                        .Parameters.AddWithValue("pCurrency", Currency)
                        .Parameters.AddWithValue("paccountBalance", accountBalance)
                        .Parameters.AddWithValue("pgrossweight", grossweight)
                        .Parameters.AddWithValue("packageDescription", packageDescription)
                        .Parameters.AddWithValue("pPackageQty", PackageQty)
                        .Parameters.AddWithValue("pPackageType", PackageType)
                        cmd.ExecuteNonQuery()
                        ' Clearing after each call keeps the next row from adding a second set of
                        ' same-named parameters to the shared command.
                        cmd.Parameters.Clear()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Adds accounts together with their sub accounts through the addMultiAccountAndSub procedure,
    ''' reading the workbook's capitalised headers; only Description and SubAccountname may be
    ''' blank.
    ''' </summary>
    Private Sub addMultiaccountDB()
        Try
            If con.connect Then
                For i = 0 To DataGridView1.RowCount - 2
                    accountname = DataGridView1.Item("Accountname", i).Value.ToString
                    accountType = DataGridView1.Item("AccountType", i).Value.ToString
                    Currency = DataGridView1.Item("Currency", i).Value
                    ' Missing Description and SubAccountname cells are sent as empty strings
                    ' rather than database nulls.
                    If (DataGridView1.Item("Description", i).Value Is DBNull.Value) Then
                        Description = ""
                    Else
                        Description = DataGridView1.Item("Description", i).Value
                    End If
                    If (DataGridView1.Item("SubAccountname", i).Value Is DBNull.Value) Then
                        SubAccountname = ""
                    Else
                        SubAccountname = DataGridView1.Item("SubAccountname", i).Value

                    End If
                    ' CInt rounds half to even, so a cell holding 2.5 becomes 2 and 1.5 becomes 2.
                    Taxable = CInt(DataGridView1.Item("Taxable", i).Value)
                    accountNumber = DataGridView1.Item("AccountNumber", i).Value.ToString
                    If accountname = "" Then
                        Exit For
                    End If
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addMultiAccountAndSub"
                        .Parameters.AddWithValue("pCurrency", Currency)
                        .Parameters.AddWithValue("paccountname", accountname)
                        .Parameters.AddWithValue("pSubAccountname", SubAccountname)
                        .Parameters.AddWithValue("paccountType", accountType)
                        .Parameters.AddWithValue("pDescription", Description)
                        .Parameters.AddWithValue("pTaxable", Taxable)
                        .Parameters.AddWithValue("pAccountNumber", accountNumber)
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    End With
                Next
                ' Reached only when every row up to the first blank name has been added; the grid
                ' is cleared and the load button re-enabled before the form closes.
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                btnSaveInDB.Enabled = False
                btnLoadFile.Enabled = True
                DataGridView1.DataSource = Nothing
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' Runs on success and on failure, so an error part-way through a row cannot leave
            ' parameters behind on the shared command or leave the connection open.
            cmd.Parameters.Clear()
            If con._cn IsNot Nothing Then con._cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one minimal container per row using only name and type; the other columns get fixed
    ''' values: zero weight and balance, quantity 1, empty text fields.
    ''' </summary>
    Private Sub SaveContainersOnly()
        Try
            If con.connect Then
                For i = 0 To DataGridView1.RowCount - 2
                    accountname = DataGridView1.Item("accountname", i).Value.ToString
                    accountType = DataGridView1.Item("accountType", i).Value.ToString
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.Text
                        ' Unlike SaveIntoDB, this loop has no blank-name stop, so every row up to
                        ' RowCount - 2 is inserted.
                        .CommandText = "INSERT INTO shipmentcontainers(masterid,accountname,packageN,grossweight,accountType,Currency,containerstatus,containerstamp,accountBalance,packageDescription,PackageQty,PackageType) VALUES(@masterid, @accountname, 0, 0, @accountType, '', '', @containerstamp, 0, '', 1, '')"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@masterid", masterid)
                        .Parameters.AddWithValue("@accountname", Trim(accountname))
                        .Parameters.AddWithValue("@accountType", Trim(accountType))
                        .Parameters.AddWithValue("@containerstamp", Now.ToString("yyyy-MM-dd"))
                        cmd.ExecuteNonQuery()
                        cmd.Parameters.Clear()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Error Saving")
        End Try
    End Sub

    ''' <summary>
    ''' Trims the text and wraps it in single quotes; for example "  abc " becomes "'abc'".
    ''' </summary>
    Public Function addQoute(ByVal str As String) As String
        str = Trim(str)
        Return "'" & str & "'"
    End Function

    Private Sub btnSaveContainers_Click(sender As Object, e As EventArgs) Handles btnSaveContainers.Click
        addMultiaccountDB()
    End Sub

    Private Sub UIAddMultiAccounts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        DataGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' Re-enabling btnLoadFile here undoes the lock set after a successful load.
    ''' </summary>
    Private Sub UIAddMultiAccounts_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        btnLoadFile.Enabled = True
    End Sub
End Class
