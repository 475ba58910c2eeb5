Imports System.Data.OleDb
Imports LansaVex
Public Class pkgSetExpDrivers
    ''' <summary>
    ''' Id of the driver last picked in lvDrivers_Click, parsed from the list's hidden fourth
    ''' column; updateInfo and deleteInfo send it to name the record, and it keeps that value until
    ''' another row is clicked.
    ''' </summary>
    Dim driverID As Integer
    ''' <summary>
    ''' Saving needs both a name and a license number. The name and license are trimmed and
    ''' uppercased, and the vehicle is taken from the combo's text. On success the list is reloaded
    ''' and the form goes back to browsing with cleared fields; on failure the worker timer starts,
    ''' so the message is blanked on its next tick.
    ''' </summary>
    Private Sub saveInfo()
        If Me.txtName.Text = "" Or Me.txtLicenseNo.Text = "" Then
            Me.lblMessage.Text = "House Value Required"
        Else
            Try
                ' The constructor is given blank placeholder values; only the three properties set
                ' below are filled before addpkgDriver runs.
                Dim mydriver As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
                mydriver.drivername = Me.txtName.Text.Trim.ToUpper
                mydriver.vehiclenumber = Me.cboVehicleNo.Text
                mydriver.licensenumber = Me.txtLicenseNo.Text.Trim.ToUpper

                If mydriver.addpkgDriver = True Then
                    Me.lblMessage.Text = "Save Successful"
                    Call fillListview()
                    Me.pnlMain.Enabled = False
                    Me.btnAdd.Text = "&Add"
                    Me.btnExit.Text = "E&xit"
                    Me.lvDrivers.Enabled = True
                    Me.btnDelete.Enabled = False
                    Call cleaner()
                Else
                    Me.lblMessage.Text = "Save Unsuccessful"
                    ' tmrWk_Tick empties both message labels and stops the timer, so this message
                    ' shows for one timer interval. Only this branch starts the timer here.
                    Me.worker.Start()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Sends the stored driverID with the current field values. The name is trimmed but not
    ''' uppercased, and the license is sent as typed. On success the list is reloaded, the timer is
    ''' started and the form returns to browsing.
    ''' </summary>
    Private Sub updateInfo()
        Try
            Dim mydriver As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)

            mydriver.driverid = driverID
            mydriver.drivername = Me.txtName.Text.Trim
            mydriver.vehiclenumber = Me.cboVehicleNo.Text
            mydriver.licensenumber = Me.txtLicenseNo.Text

            If mydriver.editpkgDriver = True Then
                Me.lblSaveResults.Text = "Update Successful"
            Else
                Me.lblSaveResults.Text = "Update Unsuccessful"
                ' Leaves the panel enabled and the caption reading "&Update", so the user can
                ' change the fields and try again.
                Exit Sub
            End If

            Me.lvDrivers.Enabled = True
            Call fillListview()
            Me.worker.Start()
            Call cleaner()
            Me.pnlMain.Enabled = False
            Me.btnAdd.Text = "&Add"
            Me.btnExit.Text = "E&xit"
            Me.btnDelete.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The list is cleared first, so a Nothing or empty result leaves it empty. Each driver becomes
    ''' one row: column 0 is the name, 1 the vehicle, 2 the license and 3 the id. lvDrivers_Click
    ''' reads the columns by these indexes, so their order must stay the same.
    ''' </summary>
    Private Sub fillListview()
        Try
            Dim mylist As ArrayList
            Dim i As pkgReExportDriver
            Dim myitem As System.Windows.Forms.ListViewItem
            Dim mysubitems As System.Windows.Forms.ListViewItem.ListViewSubItemCollection

            i = New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
            Me.lvDrivers.Items.Clear()
            mylist = i.selectpkgDrivers
            If mylist Is Nothing OrElse mylist.Count = 0 Then Exit Sub

            Dim y As pkgReExportDriver
            For Each y In mylist
                myitem = New System.Windows.Forms.ListViewItem(y.drivername.ToString)
                mysubitems = myitem.SubItems

                mysubitems.Add(y.vehiclenumber)
                mysubitems.Add(y.licensenumber)

                ' The id is stored as text in the fourth column, and lvDrivers_Click turns it back
                ' into an Integer.
                mysubitems.Add(CType(y.driverid, String))

                mysubitems = Nothing
                Me.lvDrivers.Items.Add(myitem)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub deleteInfo()
        Dim j As pkgReExportDriver
        j = New pkgReExportDriver(driverID, "", "", "", Nothing, "", Nothing)

        ' Only a result of 0 counts as failure; any other return value is reported as a successful
        ' delete.
        If j.deletepkgDriver = 0 Then
            Me.lblSaveResults.Text = "Delete Unsuccessful"
        Else
            Me.lblSaveResults.Text = "Delete Successful"
        End If

        ' The list is refreshed and the form reset whatever the delete returned. btnDelete_Click
        ' starts the timer that clears the result label.
        Me.lvDrivers.Enabled = True
        Call fillListview()
        Call cleaner()
        Me.pnlMain.Enabled = False
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        Me.btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Clears the three text boxes; the vehicle combo keeps its text.
    ''' </summary>
    Private Sub cleaner()
        Me.txtName.Text = ""
        Me.txtVehicleNo.Text = ""
        Me.txtLicenseNo.Text = ""
    End Sub
    ''' <summary>
    ''' The button's caption holds the form's mode. "&amp;Add" and "&amp;Edit" open the panel for a
    ''' new or an existing record, and "&amp;Save" and "&amp;Update" then run the matching method.
    ''' Captions set anywhere else must match these strings exactly, ampersand included.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case Me.btnAdd.Text
            Case "&Add"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtName.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvDrivers.Enabled = False

            Case "&Edit"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtName.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvDrivers.Enabled = False

            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()

        End Select
    End Sub
    Private Sub tmrWk_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        Me.lblMessage.Text = ""
        Me.lblSaveResults.Text = ""
        Me.worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selects on the Boolean result: the caption "E&xit" closes the form, and any other
        ' caption, such as "&Cancel", drops the entry and restores browsing.
        Select Case Me.btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Exit Select

            Case Else
                Call cleaner()
                Me.pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                Me.lvDrivers.Enabled = True
                Me.btnDelete.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' With nothing selected, Item(0) throws and the Catch skips the rest, so the buttons keep
    ''' their state. Otherwise the row's columns fill the fields and the form moves to "&amp;Edit"
    ''' mode.
    ''' </summary>
    Private Sub lvDrivers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDrivers.Click
        Try
            With lvDrivers.SelectedItems.Item(0)
                Me.txtName.Text = .Text
                Me.txtVehicleNo.Text = .SubItems(1).Text
                Me.txtLicenseNo.Text = .SubItems(2).Text
                Me.cboVehicleNo.Text = .SubItems(1).Text

                ' For example, a row whose fourth column reads "17" sets driverID to 17 for a
                ' later update or delete.
                driverID = CType(.SubItems(3).Text, Integer)

            End With
            Me.btnDelete.Enabled = True
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only a Yes answer deletes; any other answer leaves the record and the form as they are.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = vbYes Then
            Call deleteInfo()
            Me.worker.Start()
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to "&amp;Update" mode, skipping the "&amp;Edit" step that a single click sets.
    ''' </summary>
    Private Sub lvDrivers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDrivers.DoubleClick
        Try
            Me.pnlMain.Enabled = True
            Me.btnAdd.Text = "&Update"
            Me.txtName.Focus()
            Me.btnExit.Text = "&Cancel"
            Me.lvDrivers.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the driver list on request; the Load handler fills only the vehicle combo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        fillListview()
    End Sub

    Private Sub pkgSetExpDrivers_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call loadVehicles()
    End Sub

    Private Sub loadVehicles()
        'Populating vehicle numbers combo
        Dim l As New loadsticombos
        l.loadExportVehNumbers(Me.cboVehicleNo)
    End Sub

    Private Sub btnVehicleNo_Click(sender As Object, e As EventArgs) Handles btnVehicleNo.Click
        ' The combo is reloaded after the dialog closes, so vehicles added there can be chosen at
        ' once.
        UIReExportVehicles.ShowDialog()
        Call loadVehicles()
    End Sub
    Private Sub excelConn()
        ' A new OLE DB connection to the workbook at excelPath is built on each call; excelPath is
        ' set in btnSelectFile_Click.
        MyConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excelPath & ";Extended Properties=Excel 12.0;")
    End Sub

    ''' <summary>
    ''' Reads every row of the sheet named Sheet1 into a new DataSet and binds its first table to
    ''' the grid. The Finally block closes the connection whether or not the fill succeeds.
    ''' </summary>
    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click
        Try
            Call excelConn()

            MyConnection.Open()
            ExcelCmd = New OleDbCommand("select * from [Sheet1$]", MyConnection)
            ExcelAdapter = New OleDbDataAdapter(ExcelCmd)
            ExcelDataSet = New DataSet

            ExcelAdapter.Fill(ExcelDataSet)

            DataGridView1.DataSource = ExcelDataSet.Tables(0)

            ' Once rows are loaded, picking another file is disabled and saving to the database is
            ' enabled.
            If DataGridView1.RowCount > 0 Then
                btnSelectFile.Enabled = False
                btnSaveContainers.Enabled = True
            End If
        Catch ex As Exception

        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Row buffers that SaveExcelDrivers overwrites for each grid row.
    ''' </summary>
    Dim drivername, licensenumber, vehiclenumber As String
    ''' <summary>
    ''' Form-level field used as the row index in SaveExcelDrivers.
    ''' </summary>
    Dim i As Integer = 0
    Private Sub btnSaveContainers_Click(sender As Object, e As EventArgs) Handles btnSaveContainers.Click
        Call SaveExcelDrivers()
    End Sub

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            If oDialog.ShowDialog = DialogResult.OK Then
                Me.txtFileName.Text = oDialog.FileName
                excelPath = txtFileName.Text
            End If

            ' When the dialog is cancelled, a file name already in the box is loaded again.
            If txtFileName.TextLength > 0 Then
                Me.btnLoadFile.Enabled = True
                Call btnLoadFile_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private ExcelDataSet As DataSet
    Private ExcelAdapter As OleDbDataAdapter
    Private ExcelCmd As OleDbCommand
    Private excelPath As String
    Private oDialog As New OpenFileDialog
    Private MyConnection As OleDbConnection
    Private con As New conn
    Private cmd As New MySql.Data.MySqlClient.MySqlCommand
    Private ds As New DataSet
    Private da As New MySql.Data.MySqlClient.MySqlDataAdapter
    Private _cons As New client(0, "", "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", DateTime.MinValue, Decimal.Zero)
    Private _notCl As New client(0, "", "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", DateTime.MinValue, Decimal.Zero)
    Private _notAg As New shippingagent(0, "", "", "", "", "", "", "", "")
    Private ContactNumber, vehiclenumber2 As String

    ''' <summary>
    ''' Each grid row becomes one call to the addpkgdriver stored procedure. The grid's column
    ''' headers must match the five names read below, or the lookup throws.
    ''' </summary>
    Private Sub SaveExcelDrivers()
        Try
            ' If con.connect does not return True, nothing is saved and no message is shown.
            If con.connect = True Then
                ' RowCount - 2 stops before the blank new-row entry the grid adds when it allows
                ' adding rows. For example, three data rows give RowCount 4, so indexes 0 to 2 are
                ' read.
                For i = 0 To DataGridView1.RowCount - 2
                    drivername = DataGridView1.Item("DriverName", i).Value.ToString
                    vehiclenumber = DataGridView1.Item("VehicleNumber", i).Value.ToString
                    licensenumber = DataGridView1.Item("Licensenumber", i).Value.ToString
                    ContactNumber = DataGridView1.Item("ContactNumber", i).Value.ToString
                    vehiclenumber2 = DataGridView1.Item("VehicleNumber2", i).Value.ToString

                    With cmd
                        .Connection = con._cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addpkgdriver"
                        ' Drops the parameters left by the previous row or an earlier save, or
                        ' this row would add a second set with the same names.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                        .Parameters.AddWithValue("pdrivername", drivername)
                        .Parameters.AddWithValue("plicensenumber", licensenumber)
                        .Parameters.AddWithValue("pvehiclenumber2", vehiclenumber2)
                        .Parameters.AddWithValue("pContactNumber", ContactNumber)
                        ' Each row is executed on its own, so rows saved before an error stay in
                        ' the database.
                        cmd.ExecuteNonQuery()
                    End With
                Next
                MessageBox.Show("Record has been saved.", "Success", MessageBoxButtons.OK)
                con._cn.Close()
                ' The form closes only after every row has been sent.
                Me.Close()
            End If
        Catch ex As Exception
            ' Closes the connection after an error and shows the exception text.
            If con._cn IsNot Nothing Then con._cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error Saving")

        End Try
    End Sub
End Class
