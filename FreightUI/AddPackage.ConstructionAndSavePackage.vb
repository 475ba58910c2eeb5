Partial Public Class AddPackage
    Inherits System.Windows.Forms.Form

    Dim TotNoPkgs As Integer = 0
    Dim totPkgWt As Decimal = 0, totHseWt As Decimal = 0
    Dim noofpkgs As Integer = 0
    Dim packageID As Integer = 0, hseID As Integer

    Dim warehseID As Integer = 0

    Dim SupplierID As Integer = 0
    Dim bol As String = ""
    Dim clID As Integer = 0
    Dim cb As New loadsticombos
    Dim c As New LansaVex.currency(0, "")
    Dim ShelfID As Integer = 0
    Dim ohBl As String = ""
    Dim ItemID As Integer = 0

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub New(ByVal hseBLading As String, ByVal OceanHseID As Integer, ByVal myclient As LansaVex.client, ByVal hseWt As Decimal)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        lblBL.Text = hseBLading
        NorraRixId = OceanHseID
        mypkgclient = myclient.name
        txtConsignee.Text = myclient.name
        clientid = myclient.clientid
        totHseWt = hseWt
        ' ohBl is the bill of lading that fill_Listview2 reloads after each save or update.
        ohBl = hseBLading
    End Sub
    Sub New(ByVal pkgID As Integer, ByVal hsID As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        packageID = pkgID
        hseID = hsID
        ' The house id is kept in both fields, since saveInfo and updateInfo build the ocean house
        ' from NorraRixId.
        NorraRixId = hsID
        packageitems(packageID)
        getDataPKGID()
    End Sub

    ''' <summary>
    ''' A call with exactly two Integers binds to the two-parameter constructor above, which also
    ''' loads the package. This overload is reached with one or three arguments and sets neither
    ''' NorraRixId nor any loaded data.
    ''' </summary>
    Sub New(ByVal pkgID As Integer, Optional ByVal hsID As Integer = 0, Optional v As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        packageID = pkgID
        hseID = hsID

    End Sub

    ''' <summary>
    ''' The new bill of lading panel is shown only when newPkg is True.
    ''' </summary>
    Sub New(ByVal newPkg As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If newPkg = True Then
            pnlNewBL.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Here the bill of lading goes into both bol and ohBl, but NorraRixId and clientid stay 0.
    ''' </summary>
    Sub New(ByVal bl As String, ByVal newPkg As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If newPkg = True Then
            pnlNewBL.Visible = True
        End If
        bol = bl

        ohBl = bl
    End Sub

    ''' <summary>
    ''' This only sets or clears the error icons. Callers go on saving with a blank description or
    ''' weight.
    ''' </summary>
    Private Sub myerrors()
        If txtDescription.Text = "" Then
            ErrorProvider1.SetError(txtDescription, "Please describe package contents")
        Else
            ErrorProvider1.SetError(txtDescription, "")
        End If
        If txtWeight.Text = "" Then
            ErrorProvider1.SetError(txtWeight, "Please enter package weight")
        Else
            ErrorProvider1.SetError(txtWeight, "")
        End If
    End Sub
    Private Sub saveInfo()
        Dim mypkg As New LansaVex.package(0)
        myerrors()
        If cboCategories.Text = "" Then
            mypkg.itemcategory = "GENERAL CARGO"
        End If

        Try

            Dim myNorraRix As New LansaVex.norrarix(NorraRixId)
            Dim mypackagetype As LansaVex.packagetype
            ' A blank type, or a typed name that is not in the list (SelectedItem is Nothing),
            ' falls back to package type id 1.
            If cboPackageType.Text = "" OrElse cboPackageType.SelectedItem Is Nothing Then
                mypackagetype = New LansaVex.packagetype(1, "")
            Else
                mypackagetype = New LansaVex.packagetype(CType(cboPackageType.SelectedItem, LansaVex.packagetype).packagetypeid, "")
            End If


            Dim myClient As New LansaVex.client(clientid)
            mypkg.client = myClient
            mypkg.norrarix = myNorraRix
            ' The type name stored with the package falls back to "PACKAGE", matching the id 1
            ' chosen above.
            mypkg.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
            mypkg.description = txtDescription.Text.Trim.ToUpper
            mypkg.placeofreceipt = txtRemarks.Text.Trim.ToUpper
            mypkg.placeofdelivery = cboPlaceofDelivery.Text.Trim.ToUpper
            mypkg.NoOfPkgs = nudNoOfPkgs.Value
            ' A blank weight is stored as 0.
            mypkg.weight = IIf(txtWeight.Text.Trim = "", 0, txtWeight.Text.Trim)
            If cboCategories.Text <> "" Then mypkg.itemcategory = cboCategories.Text
            mypkg.SerialNumber = txtSerialNo.Text
            mypkg.supplier = New LansaVex.shippingagent(SupplierID)
            mypkg.Shelf = New LansaVex.warehouseshelf(ShelfID)
            mypkg.MyWarehouse = New LansaVex.warehouse(warehseID)
            mypkg.DateReceived = dtpDateReceived.Value
            mypkg.MyUser = New LansaVex.User(myuserid)
            ' A blank location count saves as 1. CDec then CInt rounds half to even, so "2.5"
            ' gives 2 and "3.5" gives 4.
            mypkg.NoOfLocations = CInt(CDec(IIf(txtNoOfLocations.Text = "", 1, txtNoOfLocations.Text)))
            ' txtValue must hold a number. Otherwise CDec throws, and the Catch ends the save
            ' with a message.
            mypkg.PackageValue = CDec(txtValue.Text)

            Dim myPackages As New ArrayList
            myPackages = mypkg.addpackage
            ' addpackage signals failure with an empty list. Any returned package means the save
            ' went through.
            If myPackages.Count = 0 Then
                lblSaveResults.Text = "Save Unsuccessful"
            Else
                lvResults.Items.Clear()
                For Each ar As LansaVex.package In myPackages
                    Dim acell As New ListViewItem(ar.client.name)
                    With acell.SubItems
                        .Add(ar.packagetype.ToString)
                        .Add(ar.description)
                        .Add(ar.packagestatus)
                        .Add(ar.packageid)
                        .Add(ar.placeofdelivery)
                        .Add(ar.placeofreceipt)
                        .Add(ar.weight)
                        .Add(ar.NoOfPkgs)

                        .Add(ar.placeofreceipt)
                        ' With several returned packages, packageID ends up holding the id of the
                        ' last one.
                        packageID = ar.packageid
                    End With
                    acell.Tag = ar
                    lvResults.Items.Add(acell)
                Next

                If chkbxShowInTally.Checked = True Then
                    Dim mytallyitem As New LansaVex.item(0)
                    Dim tallypackage As New LansaVex.package(packageID)
                    mytallyitem.name = ""
                    mytallyitem.Description = txtDescription.Text.ToUpper
                    mytallyitem.itemcategory = ""
                    mytallyitem.package = tallypackage
                    mytallyitem.Quantity = 1
                    mytallyitem.weight = 1
                    Dim tallyItemArray As New ArrayList
                End If
                lblSaveResults.Text = "Save Successful"
                contain_item = 1
                lvItems.Items.Clear()
                Worker.Start()
                cleaner()
                fill_Listview2(ohBl)
                pnlMain.Enabled = False
                btnAddPackage.Text = "&Add Package"
                btnExit.Text = "E&xit"
                ' SubItems(0) is the client name, so index 4 is the packageid column added above.
                ' The id is re-read only when exactly one package came back.
                If lvResults.Items.Count = 1 Then
                    Dim acell As ListViewItem = lvResults.Items(0)
                    packageID = acell.SubItems(4).Text
                    btnItemAdd.Text = "&Items..."
                    btnItemDelete.Enabled = False
                    pnlItemBtns.Enabled = True
                    btnAddPackage.Enabled = True
                End If


            End If
            ' These run after both a successful and an unsuccessful save, but not after an
            ' exception.
            txtSearcher.Enabled = True
            lvResults.Enabled = True
            btnLoadAll.Enabled = True
            btnDeletePackage.Enabled = False

        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Package")
        End Try

    End Sub
    Private Sub updateInfo()
        Try
            myerrors()
            ' Unlike saveInfo, an update refuses a blank category instead of defaulting it.
            If cboCategories.Text = "" Then
                MsgBox("Please enter category", MsgBoxStyle.Information, "Select Category")
                Return
            End If
            Dim mypkg As New LansaVex.package(0)
            Dim theOldPackage As New LansaVex.package(packageID)
            Dim currentUser As New LansaVex.User(myuserid)
            Dim myNorraRix As New LansaVex.norrarix(NorraRixId)
            Dim myClient As New LansaVex.client(clientid)
            mypkg.packageid = packageID
            mypkg.client = myClient
            mypkg.norrarix = myNorraRix
            mypkg.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
            mypkg.description = txtDescription.Text.Trim.ToUpper
            mypkg.placeofreceipt = txtRemarks.Text.Trim.ToUpper
            mypkg.placeofdelivery = cboPlaceofDelivery.Text.Trim.ToUpper
            mypkg.packagestatus = cboPackageStatus.Text.Trim.ToUpper
            mypkg.weight = IIf(txtWeight.Text = "", 0, txtWeight.Text)
            mypkg.itemcategory = cboCategories.Text
            mypkg.NoOfLocations = CInt(CDec(IIf(txtNoOfLocations.Text = "", 1, txtNoOfLocations.Text)))
            mypkg.SerialNumber = txtSerialNo.Text
            mypkg.supplier = New LansaVex.shippingagent(SupplierID)
            mypkg.Shelf = New LansaVex.warehouseshelf(ShelfID)
            mypkg.MyWarehouse = New LansaVex.warehouse(warehseID)
            mypkg.DateReceived = dtpDateReceived.Value
            mypkg.NoOfPkgs = nudNoOfPkgs.Value
            mypkg.PackageValue = CDec(txtValue.Text)
            ' On failure the form stays open for editing. Barcode and the list refresh below run
            ' only after a successful edit.
            If mypkg.editpackage = True Then
                lblSaveResults.Text = "Update Successfull"
                Barcode()
            Else
                lblSaveResults.Text = "Update Unsuccessfull"
                Worker.Start()
                Return
            End If
            txtSearcher.Enabled = True
            lvResults.Enabled = True
            btnLoadAll.Enabled = True
            fill_Listview2(ohBl)
            Worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAddPackage.Text = "&Add Package"
            btnExit.Text = "E&xit"

            btnDeletePackage.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessfull"
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Package")
        End Try


    End Sub

End Class
