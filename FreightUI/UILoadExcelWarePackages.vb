' Imports an Excel sheet of packages into the database and stores a barcode for each saved
' package. Picking a file fills excelPath and loads "Sheet1" into DataGridView1 through OLE DB.
' Saving then calls the addpackageExcel procedure once per grid row. The SerialNo and PackageID it
' returns go into the serialNo and packageID fields, and Barcode reads them from there, so Barcode
' must run after each row's reader has been read. Shelves are listed in lvShelves on form load and
' again on LinkLabel1's click.
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Spire.Barcode
Imports LansaVex

Public Class UILoadExcelWarePackages
    Private MyConnection As System.Data.OleDb.OleDbConnection
    Private ExcelDataSet As System.Data.DataSet
    Private ExcelAdapter As System.Data.OleDb.OleDbDataAdapter
    Private ExcelCmd As System.Data.OleDb.OleDbCommand
    Private excelPath As String
    ''' <summary>
    ''' Shared by every row in btnSaveInDB_Click, so its parameters must be cleared after each row,
    ''' or the next AddWithValue calls would add duplicate parameter names.
    ''' </summary>
    Dim con As New conn
    Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim i As Integer = 0

    Dim oDialog As New OpenFileDialog
    Dim norrarixID As Integer = 69
    Dim ClientID As Integer = 11

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Replaces the field initial values of ClientID and norrarixID, which are sent as pClientID
    ''' and pNorrarixID with every saved row. The parameterless constructor keeps the initial
    ''' values.
    ''' </summary>
    Public Sub New(ByVal vClientID As Integer, ByVal vHouseID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClientID = vClientID
        norrarixID = vHouseID

    End Sub
    Private Sub excelConn()
        ' Only builds the connection. excelPath must already hold the chosen workbook path, or
        ' Open fails and btnLoadFile_Click shows the error.
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    Private Sub btnSelectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text
            End If
            ' A cancelled dialog still loads here if txtFileName holds an earlier path. Any
            ' exception in this handler is discarded without a message.
            If txtFileName.TextLength > 0 Then
                btnLoadFile.Enabled = True
                btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            excelConn()
            MyConnection.Open()
            ' Only the worksheet named Sheet1 is read. Its header row supplies the column names
            ' that btnSaveInDB_Click looks up, such as "PackageType" and "Weight".
            ExcelCmd = New System.Data.OleDb.OleDbCommand("select * from [Sheet1$]", MyConnection)
            Dim da As New System.Data.OleDb.OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New System.Data.DataSet
            da.Fill(ExcelDataSet)
            DataGridView1.DataSource = ExcelDataSet.Tables(0)
            MyConnection.Close()
            If DataGridView1.RowCount > 0 Then
                btnSaveInDB.Enabled = True
                ' File selection is disabled once rows are shown, so one form instance imports one
                ' file.
                btnSelectFile.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub
    Private Sub btnSaveInDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveInDB.Click
        Dim reader As MySql.Data.MySqlClient.MySqlDataReader = Nothing
        Try
            If con.connect Then
                ' RowCount - 2 stops one row early, leaving out the grid's final row, which is the
                ' blank entry for new rows when the grid allows adding. With 5 data rows, RowCount
                ' is 6 and i runs from 0 to 4.
                For i = 0 To DataGridView1.RowCount - 2
                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addpackageExcel"
                        .Parameters.AddWithValue("pPackageType", DataGridView1.Item("PackageType", i).Value.ToString.ToUpper)
                        .Parameters.AddWithValue("pDescription", DataGridView1.Item("Description", i).Value.ToString.ToUpper)
                        ' Empty Excel cells come back as DBNull, whose ToString is "", so such
                        ' cells get defaults. For example, a blank quantity becomes 1, a blank
                        ' warehouse "MAIN" and a blank value 0.
                        .Parameters.AddWithValue("pPackageQty", If(DataGridView1.Item("PackageQuantity", i).Value.ToString() = "", 1, DataGridView1.Item("PackageQuantity", i).Value))
                        .Parameters.AddWithValue("pWarehouse", If(DataGridView1.Item("Warehouse", i).Value.ToString = "", "MAIN", DataGridView1.Item("Warehouse", i).Value))
                        .Parameters.AddWithValue("pShelfNo", If(DataGridView1.Item("ShelfNo", i).Value.ToString = "", "NOT ASSIGNED", DataGridView1.Item("ShelfNo", i).Value))
                        ' Every row gets the same received date from the picker, with the time
                        ' part removed.
                        .Parameters.AddWithValue("pDateReceived", dtpDateReceived.Value.Date)
                        .Parameters.AddWithValue("pValue", If(DataGridView1.Item("PackageValue", i).Value.ToString = "", 0, DataGridView1.Item("PackageValue", i).Value))
                        .Parameters.AddWithValue("pPackageCategory", If(DataGridView1.Item("PackageCategory", i).Value.ToString = "", "NORMAL", DataGridView1.Item("PackageCategory", i).Value))
                        .Parameters.AddWithValue("pWeight", If(DataGridView1.Item("Weight", i).Value.ToString = "", 0, DataGridView1.Item("Weight", i).Value))
                        .Parameters.AddWithValue("pNorrarixID", norrarixID)
                        .Parameters.AddWithValue("pClientID", ClientID)
                        .Parameters.AddWithValue("pUserID", myuserid)
                        reader = .ExecuteReader
                        ' If the procedure returns several rows, only the last row's SerialNo and
                        ' PackageID are kept for Barcode.
                        While reader.Read
                            serialNo = reader("SerialNo")
                            packageID = reader("PackageID")
                        End While
                    End With

                    ' Must follow the read loop, because Barcode takes serialNo and packageID from
                    ' the fields just set.
                    Barcode()
                    reader.Close()
                    cmd.Parameters.Clear()
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                btnSaveInDB.Enabled = False
                ' The Finally block still runs and closes the connection again, which ADO.NET
                ' allows on an already closed connection.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Something went wrong.", MessageBoxButtons.OK)
        Finally
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            If con._cn IsNot Nothing Then con._cn.Close()
            cmd.Parameters.Clear()
        End Try
    End Sub
#Region "Load Warehouse Shelves"
    Private Sub UILoadExcelWarePackages_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadShelves()
    End Sub
    Private Sub loadShelves()
        ' An instance built with zero, empty and Nothing arguments is used only to call
        ' selectwarehouseshelves, whose result is bound with SetObjects.
        Dim wh = New warehouseshelf(0, "", Nothing, "", Nothing, 0, Nothing)
        Dim g = wh.selectwarehouseshelves
        lvShelves.SetObjects(g)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadShelves()
    End Sub
#End Region
#Region "Package Serial No and Barcode"
    Public settings As BarcodeSettings
    Dim arrImage As Byte() = Nothing
    Dim FileSize As UInt32
    Dim serialNo As String = ""
    Dim packageID As Integer = 0
    ''' <summary>
    ''' Encodes serialNo as a Code128 image with no printed text and saves it as JPEG bytes. Those
    ''' bytes are attached to a package built from packageID, and AddBarcode is then called on it.
    ''' Any failure is discarded, so a row can be saved with no barcode and no message.
    ''' </summary>
    Private Sub Barcode()
        Try
            settings = New BarcodeSettings()
            Dim data As String = ""
            Dim tempType As String = "Code128"

            data = serialNo
            'SERIAL/BARCODE GENERATOR

            settings.Data2D = data
            settings.Data = data

            BarcodeSettings.ApplyKey("SPIRE-BARCODE-LICENSE-KEY")

            ' Enum.Parse turns the text "Code128" into the matching BarCodeType member.
            settings.Type = [Enum].Parse(GetType(BarCodeType), tempType)

            settings.XYRatio = 3

            Dim BarHeight As Short = 4

            settings.ShowText = False

            settings.BarHeight = BarHeight
            Dim generator As New BarCodeGenerator(settings)


            Dim Imagems1 As New System.IO.MemoryStream
            Using Image1 As Drawing.Image = generator.GenerateImage()
                Image1.Save(Imagems1, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using

            FileSize = CUInt(Imagems1.Length)
            ' ToArray copies only the encoded image, which is FileSize bytes long.
            arrImage = Imagems1.ToArray
            Imagems1.Dispose()

            Dim package As New package(packageID, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, arrImage, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            package.AddBarcode()

        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
