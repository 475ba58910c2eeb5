' Dialog for quickly creating a warehouse job for one consignee. On load it fills the consignee,
' package type and category lists and shows a warehouse receipt value. Save builds an OceanMaster
' from the form and calls addoceanmaster. On success it writes the returned bill of lading and job
' number back into the form, starts Worker and closes. Closing sets the shared NewBillofLading
' from the bill of lading box, or clears it when no consignee is chosen.
Imports LansaVex
Public Class UINewPackageClient
    Dim omid As Integer
    Dim ohid As Integer
    Dim pkgid As Integer
    Dim itmid As Integer
    Dim CnType As Integer
    Dim pgType As String
    Dim BLNo As String
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal BLNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Only the text box gets the caller's bill of lading, because this parameter hides the
        ' field of the same name.
        txtBillLading.Text = BLNo
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Any load error is shown in a message box and leaves the lists empty.
    ''' </summary>
    Private Sub loadcombos()
        Dim cb As New loadsticombos
        Try

            cb.loadAllclients(cboConsignee)
            cb.loadpackagetypes1(cboPackageType)
            cb.loadpackageCategories(cboCategories)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, vbInformation + vbOKOnly, "Load Lists")
        End Try
    End Sub

    Private Sub btnAddPkg_Click(sender As Object, e As EventArgs) Handles btnAddPkg.Click
        AddPackageType.ShowDialog()
    End Sub

    ''' <summary>
    ''' After a successful save the box holds the returned bill of lading, so that value is what
    ''' ends up in NewBillofLading.
    ''' </summary>
    Private Sub NewEntry_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If cboConsignee.Text = "" Then
            NewBillofLading = ""

            Exit Sub
        End If
        NewBillofLading = txtBillLading.Text


    End Sub

    Private Sub NewEntry_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim pkg As New package
        Dim cb As New loadsticombos
        Dim omaster As New OceanMaster
        Dim c As New company

        ' The receipt shown here is later passed unchanged to addoceanmaster.
        lblWR.Text = pkg.selectWarehouseReceipt()
        loadclients()
        loadcombos()
        ' Set after loadcombos so the category list is already filled.
        cboCategories.Text = "NON COMMERCIAL"
        c = c.SelectCompany()

    End Sub
    Private Sub loadclients()
        Dim cb As New loadsticombos
        cb.loadAllclients(cboConsignee)

    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If cboConsignee.Text = "" Then
            MsgBox("Please  select Consignee", vbInformation + vbOKOnly, "Client")
            Exit Sub
        End If

        Dim cname As String
        Dim cid As Integer
        Try

            Dim om As New OceanMaster
            Dim sl As New shippingline(1)
            Dim ves As New vessel(1)
            Dim ag As New shippingagent(1)
            Dim pl As New port(1)
            Dim usr As New User(myuserid)

            If chkboxImport.Checked = True Then
                om.direction = "Import"
            Else
                om.direction = "Export"
            End If
            ' Stored upper-cased and trimmed, while containernumber below takes the raw text as
            ' typed.
            om.billoflading = txtBillLading.Text.ToUpper.Trim
            NewBillofLading = txtBillLading.Text.ToUpper.Trim
            With om


                If softUse = 3 Then
                    .JobType = "WAREHOUSE"
                Else
                    .JobType = "WAREHOUSE"
                End If

            End With
            om.DeclarationNumber = txtDeclarationNumber.Text
            om.containernumber = txtBillLading.Text
            om.portofdischarge = pl
            om.user = usr
            Dim oh As New norrarix
            ' A consignee typed rather than picked leaves SelectedItem as Nothing, and the
            ' resulting exception goes to the Catch message box.
            cid = CType(cboConsignee.SelectedItem, client).clientid

            cname = cboConsignee.Text
            om.forwardingagent = ag
            om.shippingline = New shippingline(1)
            om.mastervessel = New vessel(1)
            ' A blank package type is sent as "PACKAGE", so a blank type with 3 packages sends
            ' "PACKAGE" and 3.
            Dim ohm As OceanMaster = (om.addoceanmaster(cid, cname, txtDescription.Text, IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text), CInt(nudNoOfPkgs.Value), 1, 1, lblWR.Text, ""))
            ' Nothing means the save failed, and the form stays open for another try.
            If ohm Is Nothing Then
                lblResults.Text = "Master Save Unsuccessful"
                Worker.Start()
            Else
                txtBillLading.Text = ohm.billoflading
                txtDeclarationNumber.Text = ohm.JobNumber
                lblResults.Text = "Master Save Successful"
                Worker.Start()
                Me.Close()
            End If


            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message.ToString, vbInformation + vbOKOnly, "Save Master at Quick Form")
        End Try
    End Sub

    Private Sub btnAddConsignee_Click(sender As Object, e As EventArgs) Handles btnAddConsignee.Click
        Dim fr As New AddClients
        fr.ShowDialog()
    End Sub
    Private Sub cboConsignee_Click(sender As Object, e As EventArgs) Handles cboConsignee.Click
        ' Reloading on each click makes consignees added through AddClients appear without
        ' reopening the form.
        loadclients()
    End Sub

    Private Sub cboPackageType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPackageType.SelectedIndexChanged


    End Sub
End Class
