' Imports employee records from an Excel workbook into the database, one stored-procedure call per
' row. Picking a file loads its first worksheet into DataGridView1 straight away, and a non-empty
' grid enables the save buttons. Saving reads each grid row's cells by column header into the
' form's fields, binds them as parameters on the shared command and runs it. Because that command
' is reused for every row, its parameters are cleared after each call and on any failure. The form
' closes only after every row has been written.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Public Class UIAddMultiEmployees

    ''' <summary>
    ''' Rebuilt by excelConn on every load and closed in that load's Finally block.
    ''' </summary>
    Dim MyConnection As OleDbConnection
    Dim ExcelDataSet As DataSet
    Dim ExcelAdapter As OleDbDataAdapter
    Dim ExcelCmd As OleDbCommand
    Dim excelPath As String
    Dim oDialog As OpenFileDialog = New OpenFileDialog()


    ''' <summary>
    ''' Its connect() result gates saving, and its _cn connection is the one cmd runs on and the one
    ''' closed after saving.
    ''' </summary>
    Dim con As New LansaVex.conn
    ''' <summary>
    ''' Shared by all rows of a save, so its parameter list must be emptied between calls.
    ''' </summary>
    Dim cmd As New MySqlCommand
    Dim ds As New DataSet
    Dim da As New MySqlDataAdapter
    Dim i As Integer = 0

    'Containers
    Dim IDNUMBER As String
    Dim SURNAME As String
    Dim FIRSTNAME As String
    Dim OTHERNAMES As String
    Dim DATEOFEMPLOYMENT As Date
    Dim POSITION As String
    Dim DEPARTMENT As String
    Dim QUALIFICATION As String
    Dim EMAILADDRESS As String
    Dim TELNUMBER As String
    Dim NEXTOFKIN As String
    Dim EMPLOYEETEL As String
    Dim MARITALSTATUS As String
    Dim SSFNUMBER As String
    Dim BANKNAME As String
    Dim BANKACCOUNTS As String
    Dim NATIONALITY As String
    Dim DATEOFBIRTH As Date
    Dim EMPLOYEMENTSTATUS As String
    Dim ADDRESS As String
    Dim CITY As String
    Dim EMPLOYEELOCATION As String
    Dim GENDER As String
    Dim NextOfKinPhone As String
    Dim EMPLOYMENTCLASSIFICATION As String

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            ' Only a confirmed dialog changes the path. Cancelling leaves the earlier file name in
            ' place.
            If oDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text

            End If
            ' This test also passes after a cancel if a name was already chosen, so the earlier
            ' file is loaded again.
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
                ' Calling the load handler directly means choosing a file loads it without a
                ' second click.
                Me.btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub excelConn()
        ' HDR=YES makes the first sheet row the column names, which SaveIntoDB relies on to find
        ' cells by header such as IDNUMBER.
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties='Excel 12.0 Xml;HDR=YES';"

        MyConnection = New OleDbConnection(connectionString)
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            excelConn()
            MyConnection.Open()

            ' Only a worksheet named Sheet1 is read. Any other sheet name makes this throw, and
            ' the catch below shows the message.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)

            Dim da As OleDbDataAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            da.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                ' Selecting another file is blocked once data is loaded, so the grid keeps
                ' matching the chosen workbook.
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' The DataSet is already filled, so the grid keeps its rows after the workbook
            ' connection is closed.
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

    Private Sub SaveIntoDB()
        Try
            ' When connect() does not succeed, nothing is saved and no message is shown.
            If con.connect() Then

                ' The last grid row is left out. For example, with RowCount 11 this reads rows 0
                ' to 9.
                For i = 0 To DataGridView1.RowCount - 2

                    IDNUMBER = Convert.ToString(DataGridView1("IDNUMBER", i).Value)
                    SURNAME = Convert.ToString(DataGridView1("SURNAME", i).Value)
                    FIRSTNAME = Convert.ToString(DataGridView1("FIRSTNAME", i).Value)
                    OTHERNAMES = Convert.ToString(DataGridView1("OTHERNAMES", i).Value)
                    ' Assigned without conversion, so an empty or non-date cell throws here,
                    ' ending the loop and jumping to the Catch block.
                    DATEOFEMPLOYMENT = DataGridView1("DATEOFEMPLOYMENT", i).Value
                    POSITION = Convert.ToString(DataGridView1("POSITION", i).Value)
                    DEPARTMENT = Convert.ToString(DataGridView1("DEPARTMENT", i).Value)
                    QUALIFICATION = Convert.ToString(DataGridView1("QUALIFICATION", i).Value)
                    EMPLOYEMENTSTATUS = Convert.ToString(DataGridView1("EMPLOYEMENTSTATUS", i).Value)
                    DATEOFBIRTH = DataGridView1("DATEOFBIRTH", i).Value
                    NATIONALITY = Convert.ToString(DataGridView1("NATIONALITY", i).Value)
                    BANKACCOUNTS = Convert.ToString(DataGridView1("BANKACCOUNTS", i).Value)
                    BANKNAME = Convert.ToString(DataGridView1("BANKNAME", i).Value)
                    SSFNUMBER = Convert.ToString(DataGridView1("SSFNUMBER", i).Value)
                    MARITALSTATUS = Convert.ToString(DataGridView1("MARITALSTATUS", i).Value)
                    EMPLOYEETEL = Convert.ToString(DataGridView1("EMPLOYEETEL", i).Value)
                    NEXTOFKIN = Convert.ToString(DataGridView1("NEXTOFKIN", i).Value)
                    ' The next-of-kin phone is taken from the sheet's TELNUMBER column.
                    NextOfKinPhone = Convert.ToString(DataGridView1("TELNUMBER", i).Value)
                    EMAILADDRESS = Convert.ToString(DataGridView1("EMAILADDRESS", i).Value)
                    ADDRESS = Convert.ToString(DataGridView1("ADDRESS", i).Value)
                    CITY = Convert.ToString(DataGridView1("CITY", i).Value)
                    EMPLOYEELOCATION = Convert.ToString(DataGridView1("LOCATION", i).Value)
                    GENDER = Convert.ToString(DataGridView1("GENDER", i).Value)
                    EMPLOYMENTCLASSIFICATION = Convert.ToString(DataGridView1("EMPLOYMENTCLASSIFICATION", i).Value)
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "AddEmployeeExcel"
                        .Parameters.AddWithValue("pname", FIRSTNAME)
                        .Parameters.AddWithValue("paddress", ADDRESS)
                        .Parameters.AddWithValue("pcity", CITY)
                        .Parameters.AddWithValue("pemail", EMAILADDRESS)
                        .Parameters.AddWithValue("pphone", EMPLOYEETEL)
                        .Parameters.AddWithValue("pTitle", POSITION)
                        .Parameters.AddWithValue("pDepartment", DEPARTMENT)
                        .Parameters.AddWithValue("plocation", EMPLOYEELOCATION)
                        .Parameters.AddWithValue("pLastname", SURNAME)
                        .Parameters.AddWithValue("pMiddleName", OTHERNAMES)
                        .Parameters.AddWithValue("pMaritalStatus", MARITALSTATUS)
                        .Parameters.AddWithValue("pGender", GENDER)
                        .Parameters.AddWithValue("pDOB", DATEOFBIRTH)
                        .Parameters.AddWithValue("pDOE", DATEOFEMPLOYMENT)
                        .Parameters.AddWithValue("pStaffType", EMPLOYEMENTSTATUS)
                        .Parameters.AddWithValue("pStaffNo", IDNUMBER)
                        .Parameters.AddWithValue("pNextOfKin", NEXTOFKIN)
                        .Parameters.AddWithValue("pNextOfKinPhone", NextOfKinPhone)
                        ' Every imported employee is stored with the status ACTIVE, whatever the
                        ' sheet says.
                        .Parameters.AddWithValue("pStatus", "ACTIVE")
                        .Parameters.AddWithValue("pBankName", BANKNAME)
                        .Parameters.AddWithValue("pBANKACCOUNTS", BANKACCOUNTS)
                        .Parameters.AddWithValue("pSSFNUMBER", SSFNUMBER)
                        .Parameters.AddWithValue("pQualification", QUALIFICATION)
                        .Parameters.AddWithValue("pEMPLOYMENTCLASSIFICATION", EMPLOYMENTCLASSIFICATION)

                        ' Rows are written one call at a time. If a call fails partway, the rows
                        ' before it stay written and the rows after it are not sent.
                        .ExecuteNonQuery()

                        ' Without this, the next row's AddWithValue calls would add to the earlier
                        ' parameters instead of replacing them.
                        .Parameters.Clear()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                btnSaveInDB.Enabled = False
                ' The form closes only when the loop finishes without an exception.
                Me.Close()
            End If
        Catch ex As Exception
            ' Clearing here means a later save attempt starts with an empty parameter list.
            cmd.Parameters.Clear()
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            ' Runs on success and on failure, after the rows have been processed.
            If con._cn IsNot Nothing Then con._cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only file selection is enabled here. The save buttons wait for a load that fills the grid.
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
