''' <summary>
''' Windows form for viewing and editing the single company record that
''' LansaVex.company.SelectCompany returns. On load it fills the country combo and calls
''' fill_Listview, which puts the record into a one-item ListView and copies its values into the
''' edit controls. The Edit, Update, Cancel and Delete buttons switch the form between a locked view
''' and an editable panel, and the button captions themselves act as the mode flag. updateInfo and
''' deleteInfo write through LansaVex.company and then refresh the display, and the worker timer
''' clears their status message after one tick. A picked logo is resized, encoded as JPEG and held
''' in arrImage until the next update saves it.
''' </summary>
Public Class UICompany
    Private Sub updateInfo()
        ' Only name, address, city and phone are required. Spaces alone do not pass this check.
        If txtname.Text.Trim = "" Or txtAddress.Text.Trim = "" Or txtCity.Text.Trim = "" Or txtPhone.Text.Trim = "" Then


            MsgBox("Please enter company detail")
            Exit Sub
        End If
        Try
            ' Every field is copied from the controls into a new object, so the update sends the
            ' whole record. Name, city and address are trimmed and upper-cased, and the other text
            ' fields go as typed.
            Dim c As New LansaVex.company
            c.companyid = lblId.Text
            c.name = txtname.Text.Trim.ToUpper
            c.city = txtCity.Text.Trim.ToUpper
            c.country = cboCountry.Text
            c.address = txtAddress.Text.Trim.ToUpper
            c.phone = txtPhone.Text
            c.fax = txtFax.Text
            c.email = txtEmail.Text
            ' txtSlogan is stored as BankAccount and cboCompanyDefault as BankName; fill_Listview
            ' reads them back from subitems 8 and 9 in the same pairing.
            c.BankAccount = txtSlogan.Text
            c.BankName = cboCompanyDefault.Text
            c.ssno = txtSSNO.Text
            c.TaxNo = txtIncomeTaxNo.Text
            c.SS_File_Number = txtSSFileNo.Text
            c.VATReg = txtVATRegNo.Text
            c.IRS_File_Number = txtTaxFileNo.Text
            ' arrImage is the JPEG bytes from the last accepted logo pick. It stays Nothing if no
            ' logo was picked this session or the pick was rejected for size.
            c.logo = arrImage
            c.Tier2No = txtTierNo.Text
            c.GPSCode = txtGPSCode.Text
            If c.editcompany() = True Then
                lblSaveResults.Text = "Update Successful"
                ' The global companyDefault is set only when editcompany reports success.
                companyDefault = cboCompanyDefault.Text
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            lvResults.Enabled = True
            ' The form reloads from the data source rather than trusting the edited controls. If
            ' that reload leaves the list empty, Items(0) on the next line throws and the Catch
            ' shows the message.
            fill_Listview()
            MainForm1.Text = lvResults.Items(0).Text & " - Obbevel Freight Office"
            ' The tick handler clears lblSaveResults and stops the timer, so the result text shows
            ' for one timer interval.
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Edit"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub fill_Listview()
        Try
            Dim i As Integer = 0
            Dim c As New LansaVex.company
            Dim c2 As New LansaVex.company
            lvResults.Items.Clear()
            ' SelectCompany returns one company or Nothing, so the list holds at most one row, and
            ' row 0 is that company.
            c = c2.SelectCompany
            If c Is Nothing Then Exit Sub
            ' Subitem order is a contract: index 1 is address and so on up to 16 for GPSCode. The
            ' reads below and lvResults_Click depend on these positions.
            Dim v As New ListViewItem(c.name.ToString)
            v.SubItems.Add(c.address)
            v.SubItems.Add(c.city)
            v.SubItems.Add(c.country.ToString)
            v.SubItems.Add(c.phone)
            v.SubItems.Add(c.fax.ToString)
            v.SubItems.Add(c.email.ToString)
            v.SubItems.Add(c.companyid.ToString)
            v.SubItems.Add(c.BankAccount)
            v.SubItems.Add(c.BankName)
            v.SubItems.Add(c.ssno)
            v.SubItems.Add(c.TaxNo)
            v.SubItems.Add(c.SS_File_Number)
            v.SubItems.Add(c.IRS_File_Number)
            v.SubItems.Add(c.VATReg)
            v.SubItems.Add(c.Tier2No)
            v.SubItems.Add(c.GPSCode)
            ' The company object rides on the item's Tag.
            v.Tag = c
            lvResults.Items.Add(v)
            Dim lvi As ListViewItem = lvResults.Items(0)
            txtname.Text = lvi.Text
            txtAddress.Text = lvi.SubItems(1).Text
            txtCity.Text = lvi.SubItems(2).Text
            cboCountry.Text = lvi.SubItems(3).Text
            txtPhone.Text = lvi.SubItems(4).Text
            txtFax.Text = lvi.SubItems(5).Text
            txtEmail.Text = lvi.SubItems(6).Text
            lblId.Text = lvi.SubItems(7).Text
            cboCompanyDefault.Text = lvi.SubItems(9).Text
            txtSlogan.Text = lvi.SubItems(8).Text
            txtSSNO.Text = lvi.SubItems(10).Text
            txtTaxFileNo.Text = lvi.SubItems(13).Text
            txtSSFileNo.Text = lvi.SubItems(12).Text
            txtIncomeTaxNo.Text = lvi.SubItems(11).Text
            txtVATRegNo.Text = lvi.SubItems(14).Text
            txtTierNo.Text = lvi.SubItems(15).Text
            txtGPSCode.Text = lvi.SubItems(16).Text
            ' A company without a logo skips this block.
            If TypeOf c.logo Is Byte() AndAlso c.logo.Length > 0 Then
                ' Image.FromStream needs its stream for the image's lifetime. Copying into a new
                ' Bitmap lets the decoded image and the stream both be released.
                Dim ms As New IO.MemoryStream(c.logo, True)
                With PicStudent
                    Using img As Image = Image.FromStream(ms)
                        .Image = New Bitmap(img)
                    End Using
                    ' A stored logo is centred, while a freshly picked one is stretched in
                    ' lblloadimg_LinkClicked.
                    .SizeMode = PictureBoxSizeMode.CenterImage
                End With
                ms.Close()

            End If
            lvi = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim c As New LansaVex.company
        c.companyid = lblId.Text
        ' deletecompany's return is treated as a count: 0 means failure and any other value means
        ' success.
        If c.deletecompany() = 0 Then lblSaveResults.Text = "Delete Unsuccessful" Else lblSaveResults.Text = "Delete Successful"
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' After a delete the form is left with an empty list and a locked panel until it is
        ' reloaded.
        lvResults.Items.Clear()


    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        cboCountry.Text = ""
        txtPhone.Text = ""
        txtFax.Text = ""
        txtEmail.Text = ""


    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the state. "&Edit" unlocks the panel and renames the button to "&Update",
        ' and a second click saves. A caption change elsewhere must keep these exact strings,
        ' ampersand included.
        Select Case btnAdd.Text
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
        End Select

    End Sub
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" means nothing is being edited, so the form closes. Any other caption, in
        ' practice "&Cancel", returns to the locked view without saving.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                ' Name, address, city, country, phone, fax and email are cleared. The other
                ' fields keep their edited values after Cancel.
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Edit"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fill_Listview()

    End Sub
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvResults.Click
        Try
            ' With no selection, SelectedItems(0) throws and the empty Catch ignores the click.
            ' Only name to id are copied here, from subitems 0 to 7.
            Dim lvi As ListViewItem = lvResults.SelectedItems(0)
            txtname.Text = lvi.Text
            txtAddress.Text = lvi.SubItems(1).Text
            txtCity.Text = lvi.SubItems(2).Text
            cboCountry.Text = lvi.SubItems(3).Text
            txtPhone.Text = lvi.SubItems(4).Text
            txtFax.Text = lvi.SubItems(5).Text
            txtEmail.Text = lvi.SubItems(6).Text
            lblId.Text = lvi.SubItems(7).Text
            lvi = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If (MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")) = MsgBoxResult.Yes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        ' Double-clicking a row enters edit mode directly, the same as pressing Edit.
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtname.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub


    Private Sub productInfo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        page_reload.Stop()

    End Sub
    Private Sub page_reload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles page_reload.Tick
    End Sub
    Private Sub Addcompanys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim loadC As New loadsticombos
        loadC.loadcountries(cboCountry)
        fill_Listview()

        ' Only the exact group "Super User" sees the company default combo. For everyone else it
        ' is hidden but still sent as BankName on update.
        If UserGroup = "Super User" Then
            lblCompanyDefault.Visible = True
            cboCompanyDefault.Visible = True
        Else
            lblCompanyDefault.Visible = False
            cboCompanyDefault.Visible = False

        End If
    End Sub
    Private FileSize As UInteger
    Private rawData() As Byte
    Private fs As System.IO.FileStream
    Private arrImage() As Byte = Nothing
    Private resizedImage As Image = Nothing
    Private Sub lblloadimg_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblloadimg.LinkClicked
        Try
            Dim opf As New OpenFileDialog
            With opf


                .Title = "Open Company Logo"

                .FileName = ""
                ' FilterIndex is 1-based, so 2 selects the JPEGs filter.
                .InitialDirectory = "C:\"
                .Filter = "All Files|*.*|JPEGs|*.jpg"
                .FilterIndex = 2

                If .ShowDialog = Windows.Forms.DialogResult.OK Then

                    With PicStudent
                        ' Image.FromFile keeps the file locked while the image lives. The Bitmap
                        ' copy lets the Using block dispose it and release the file.
                        Using img As Image = Image.FromFile(opf.FileName)
                            .Image = New Bitmap(img)
                        End Using
                        .SizeMode = PictureBoxSizeMode.StretchImage
                        ' The logo is scaled to fit inside 235 by 119 with its aspect ratio kept.
                        ' The stored bytes come from this resized copy, not the file.
                        resizedImage = ResizeImage(.Image, New Size(235, 119))

                    End With
                    lblfileName.Text = System.IO.Path.GetFileName(.FileName)


                End If
            End With
            ' This runs even when the dialog was cancelled. The previous resizedImage is then
            ' re-encoded, or, if none exists, Save throws on Nothing and the empty Catch ends the
            ' handler.
            Dim StreamWrite As New IO.MemoryStream
            resizedImage.Save(StreamWrite, System.Drawing.Imaging.ImageFormat.Jpeg)
            FileSize = StreamWrite.Length
            arrImage = StreamWrite.ToArray
            StreamWrite.Close()

            ' The limit is 35000 + 8600 = 43600 bytes of encoded JPEG. A larger result clears both
            ' the preview and arrImage, so the next update saves no logo.
            If FileSize > (35000 + 8600) Then
                MsgBox("File too big, should be below 40Kb", MsgBoxStyle.Information, "Image Size")
                PicStudent.Image = Nothing
                arrImage = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns a new bitmap and leaves the source image untouched, so the caller owns and should
    ''' dispose the result.
    ''' </summary>
    Public Shared Function ResizeImage(image As Image, size As Size, Optional preserveAspectRatio As Boolean = True) As Image

        Dim newWidth As Int32
        Dim newHeight As Int32


        If preserveAspectRatio Then
            Dim originalWidth As Int32 = image.Width
            Dim originalHeight As Int32 = image.Height
            Dim percentWidth As Single = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight As Single = CSng(size.Height) / CSng(originalHeight)
            ' The smaller ratio wins, so both sides fit inside the box. For a 1000 by 500 image
            ' into 235 by 119, the ratios are 0.235 and 0.238, so 0.235 is used and the result is
            ' 235 by 118, since CInt rounds 117.5 to even.
            Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else

            ' Without aspect preservation the image is stretched to exactly the requested size.
            newWidth = size.Width
            newHeight = size.Height
        End If
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)

        End Using
        Return newImage

    End Function

End Class
