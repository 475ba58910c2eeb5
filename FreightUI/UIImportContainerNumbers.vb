' Lets the user pick an Excel workbook, loads the worksheet named Sheet1 through the ACE OLE DB
' provider into DataGridView1, and then writes each grid row to MySQL through a stored procedure,
' tagging every row with masterid. Control flows from btnSelectFile_Click, which starts the load
' at once, into btnLoadFile_Click; that handler enables the two save buttons, and each button runs
' one save routine. The save routines share the module-level row fields and the single
' MySqlCommand, rebuilding its parameters for every row, and they close the form once all rows are
' sent.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIImportContainerNumbers
    ''' <summary>
    ''' Rebuilt by excelConn on every load from the current excelPath, so a changed path takes
    ''' effect on the next load.
    ''' </summary>
    Private MyConnection As OleDbConnection
    Private ExcelDataSet As DataSet
    Private ExcelAdapter As OleDbDataAdapter
    Private ExcelCmd As OleDbCommand
    Private excelPath As String
    Private oDialog As New OpenFileDialog
    Private con As New conn
    ''' <summary>
    ''' Shared by every save routine; each row sets the connection, command type and text again and
    ''' clears the parameters before and after execution, so nothing from one row carries into the
    ''' next.
    ''' </summary>
    Private cmd As New MySqlCommand
    ''' <summary>
    ''' Scratch fields overwritten for each grid row before it is sent; they hold no meaning between
    ''' saves.
    ''' </summary>
    Dim volume, grossweight, PackageQty As Decimal
    ''' <summary>
    ''' Stays 1 when the form is built with the parameterless constructor; the other constructor
    ''' overrides it.
    ''' </summary>
    Dim masterid As Integer = 1
    Dim containerstamp As Date
    Dim containernumber, containertype, sealnumber, containerstatus, packageDescription, PackageType As String

    Dim ds As New DataSet
    Dim da As New MySqlDataAdapter()
    Dim i As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Use this overload so every imported container is written under the given master id instead
    ''' of the default of 1.
    ''' </summary>
    Public Sub New(ByVal msterID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        masterid = msterID

    End Sub
    Private Sub UIImportContainerNumbers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub excelConn()
        ' The Extended Properties sets no HDR option, so the provider's default applies and the
        ' first worksheet row is read as column names; the save routines look columns up by those
        ' names (ContainerNumber, ContainerType, grossweight, and so on).
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + excelPath + ";Extended Properties=Excel 12.0;")

    End Sub
    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            ' If the dialog is cancelled, the text box keeps any earlier path and the check below
            ' reloads that file.
            If oDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.txtFileName.Text = oDialog.FileName
                excelPath = Me.txtFileName.Text
            End If
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True

                ' Calls the load handler directly so a chosen file is shown without a second
                ' click.
                btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            Me.excelConn()
            MyConnection.Open()
            ' Only a sheet named exactly Sheet1 is read; if it is absent the Fill fails and the
            ' catch below reports the provider's message.
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet
            ExcelAdapter.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            ' The data set holds a full copy of the sheet, so the workbook connection can be
            ' closed before the grid is used.
            MyConnection.Close()
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                ' After a successful load the file cannot be changed, leaving the loaded grid as
                ' the only input to the save buttons.
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If
        Catch ex As Exception
            ' Closes the workbook connection if Open or Fill threw, so the file is not left held
            ' open.
            If MyConnection IsNot Nothing Then MyConnection.Close()
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub btnSaveInDB_Click(sender As Object, e As EventArgs) Handles btnSaveInDB.Click
       ' Writes all columns of each row through the addshipmentcontainers procedure.
       SaveIntoDB()
    End Sub
    Private Sub SaveByText()
        Try
            If con.connect Then

                For i = 0 To DataGridView1.RowCount - 2
                    containernumber = DataGridView1("ContainerNumber", i).Value.ToString
                    containertype = DataGridView1("ContainerType", i).Value.ToString
                    sealnumber = DataGridView1("SealNumber", i).Value.ToString
                    grossweight = DataGridView1("grossweight", i).Value
                    containerstatus = DataGridView1("containerstatus", i).Value.ToString
                    volume = DataGridView1("volume", i).Value
                    packageDescription = DataGridView1("packageDescription", i).Value.ToString
                    PackageQty = DataGridView1("PackageQty", i).Value
                    PackageType = DataGridView1("PackageType", i).Value
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.Text
                        .CommandText = "INSERT INTO shipmentcontainers(masterid,containernumber,packageN,grossweight,containertype,sealnumber,containerstatus,containerstamp,volume,packageDescription,PackageQty,PackageType) VALUES(@masterid, @containernumber, 0, @grossweight, @containertype, @sealnumber, @containerstatus, @containerstamp, @volume, @packageDescription, @PackageQty, @PackageType)"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@masterid", masterid)
                        .Parameters.AddWithValue("@containernumber", Trim(containernumber))
                        .Parameters.AddWithValue("@grossweight", grossweight)
                        .Parameters.AddWithValue("@containertype", Trim(containertype))
                        .Parameters.AddWithValue("@sealnumber", Trim(sealnumber))
                        .Parameters.AddWithValue("@containerstatus", Trim(containerstatus))
                        .Parameters.AddWithValue("@containerstamp", Date.Now.ToString("yyyy-MM-dd"))
                        .Parameters.AddWithValue("@volume", volume)
                        .Parameters.AddWithValue("@packageDescription", Trim(packageDescription))
                        .Parameters.AddWithValue("@PackageQty", PackageQty)
                        .Parameters.AddWithValue("@PackageType", Trim(PackageType))
                        .ExecuteNonQuery()
                        .Parameters.Clear()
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
    Private Sub SaveIntoDB()
        Try
            If con.connect Then

                ' The upper bound RowCount - 2 skips the last grid row, the empty new-row
                ' placeholder a DataGridView shows when users may add rows; with 5 data rows
                ' RowCount is 6 and i runs 0 to 4.
                For i = 0 To DataGridView1.RowCount - 2
                    containernumber = DataGridView1("ContainerNumber", i).Value.ToString
                    containertype = DataGridView1("ContainerType", i).Value.ToString
                    sealnumber = DataGridView1("SealNumber", i).Value.ToString
                    ' Cell values are converted implicitly to Decimal, so a blank or non-numeric
                    ' cell throws here and the catch reports it; rows sent before that point stay
                    ' written because each insert runs on its own.
                    grossweight = DataGridView1("grossweight", i).Value
                    containerstatus = DataGridView1("containerstatus", i).Value.ToString
                    volume = DataGridView1("volume", i).Value
                    packageDescription = DataGridView1("packageDescription", i).Value.ToString
                    PackageQty = DataGridView1("PackageQty", i).Value
                    PackageType = DataGridView1("PackageType", i).Value.ToString
                    ' A blank container number ends the import: with rows A, B, blank, D only A
                    ' and B are saved.
                    If containernumber = "" Then
                        Exit For
                    End If
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addshipmentcontainers"
                        .Parameters.Clear()
                        ' These names are bound to the stored procedure's parameters by name and
                        ' must match them exactly as declared on the server.
                        .Parameters.AddWithValue("ppmasterid", masterid)
                        .Parameters.AddWithValue("pcontainernumber", containernumber)
                        .Parameters.AddWithValue("pcontainertype", containertype)
                        .Parameters.AddWithValue("psealnumber", sealnumber)
                        .Parameters.AddWithValue("pvolume", volume)
                        .Parameters.AddWithValue("pgrossweight", grossweight)
                        .Parameters.AddWithValue("packageDescription", packageDescription)
                        .Parameters.AddWithValue("pPackageQty", PackageQty)
                        .Parameters.AddWithValue("pPackageType", PackageType)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                Next
                ' Reached only when con.connect returned True; otherwise the routine does nothing,
                ' shows no message and leaves the form open.
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()

            End If
        Catch ex As Exception
            ' Releases the MySQL connection on any failure, so the user can correct the sheet and
            ' save again from the still-open form.
            If con._cn IsNot Nothing Then con._cn.Close()
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Saves just the container number and type per row through addshipmentcontainersOnly, using
    ''' the same row range and blank-number stop rule as SaveIntoDB.
    ''' </summary>
    Private Sub SaveContainerOnlyIntoDB()
        Try
            If con.connect Then

                For i = 0 To DataGridView1.RowCount - 2
                    containernumber = DataGridView1("ContainerNumber", i).Value.ToString
                    containertype = DataGridView1("ContainerType", i).Value.ToString



                    If containernumber = "" Then
                        Exit For
                    End If
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addshipmentcontainersOnly"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("pmasterid", masterid)
                        ' Numbers are upper-cased before being sent, so a sheet value in lower
                        ' case is stored in upper case.
                        .Parameters.AddWithValue("pcontainernumber", containernumber.ToUpper)
                        .Parameters.AddWithValue("pcontainertype", containertype)
                        ' pLogID is always sent as 0 from this form.
                        .Parameters.AddWithValue("pLogID", 0)

                        .ExecuteNonQuery()
                        .Parameters.Clear()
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
    Private Sub SaveContainersOnly()
        Try
            If con.connect Then

                For i = 0 To DataGridView1.RowCount - 2
                    containernumber = DataGridView1("ContainerNumber", i).Value.ToString
                    containertype = DataGridView1("ContainerType", i).Value.ToString

                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.Text

                        .CommandText = "INSERT INTO shipmentcontainers(masterid,containernumber,packageN,grossweight,containertype,sealnumber,containerstatus,containerstamp,volume,packageDescription,PackageQty,PackageType) VALUES(@masterid, @containernumber, 0, 0, @containertype, '', '', @containerstamp, 0, '', 1, '')"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@masterid", masterid)
                        .Parameters.AddWithValue("@containernumber", Trim(containernumber))
                        .Parameters.AddWithValue("@containertype", Trim(containertype))
                        .Parameters.AddWithValue("@containerstamp", Date.Now.ToString("yyyy-MM-dd"))
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                Me.Close()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error Saving")
        End Try
    End Sub


    Function addQoute(ByVal str As String) As String
        str = Trim(str)
        Dim StrResult As String = "'" & str & "'"
        Return StrResult
    End Function

    ''' <summary>
    ''' Enabled by a successful load alongside btnSaveInDB; it saves container number and type only,
    ''' while btnSaveInDB saves every column.
    ''' </summary>
    Private Sub btnSaveContainers_Click(sender As Object, e As EventArgs) Handles btnSaveContainers.Click
        SaveContainerOnlyIntoDB()
    End Sub
End Class
