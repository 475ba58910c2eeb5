' Holds the form logic for adding a house record under an ocean master and saving it. The
' parameterised constructor stores the master's id and bill of lading in labels, and saveInfo
' later reads them back to link the new house. saveInfo checks the required fields and asks before
' saving past the consolidated weight. It then builds a norrarix from the form, saves it through
' addnorrarix1 and optionally links a shipper. On success it moves the form into package entry for
' the saved house.
Imports LansaVex

Partial Class AddHouseOcean
    Inherits System.Windows.Forms.Form

    Dim TotalHseWt As Decimal = 0
    Dim package As Boolean = False
    Dim clID As Integer = 0
    ''' <summary>
    ''' Stays "Import" unless the three-argument constructor supplies a direction.
    ''' </summary>
    Public Direction As String = "Import"
    ''' <summary>
    ''' Placeholder values; saveInfo replaces the consignee and whichever notify party is selected
    ''' before using them.
    ''' </summary>
    Private _cons As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", #12:00:00 AM#, 0D)
    Private _notCl As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", #12:00:00 AM#, 0D)
    Private _notAg As New shippingagent(0, "", "", "", "", "", "", "", "")
    Private cb As New loadsticombos
    Public Sub New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Use this overload when a master is known, because saveInfo parses lblOceanMasterId.Text with
    ''' CInt and would fail on an empty label.
    ''' </summary>
    Public Sub New(ByVal OceanMstrId As Integer, ByVal MasterBillofLading As String, ByVal dxn As String)
        InitializeComponent()

        lblOceanMasterId.Text = OceanMstrId
        lblOceanMstrBillofLading.Text = MasterBillofLading
        ' Prefills the house bill of lading with the master's, so the user only edits it when it
        ' differs.
        txtBillLading.Text = MasterBillofLading
        omid = OceanMstrId
        btnAdd.Enabled = True
        Direction = dxn
    End Sub

    Private Sub saveInfo()
        ' Bill of lading, consignee and gross weight are all required; if any is blank, nothing is
        ' saved and only a message is shown.
        If txtBillLading.Text = "" Or cboConsignee.Text = "" Or txtGrossWeight.Text = "" Then
            lblMessage.Text = "House Value Required"
        Else
            ' Warns only when the totals strictly exceed the consolidated weight: current 800 plus
            ' new 300 against 1000 gives 100 and a prompt, while 700 plus 300 gives 0 and no
            ' prompt.
            If (CDec(lblCurrentTotalHseWt.Text) + CDec(txtGrossWeight.Text)) - CDec(lblConsolidatedGW.Text) > 0 Then
                Dim dr As MsgBoxResult
                dr = MsgBox("The total gross weight of houses is more than the consolidated gross weight." + vbNewLine + "Do you want to save house details anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation")
                If dr = vbNo Then
                    Exit Sub
                End If
            End If
            Try
                Dim mstr As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' Only the master id matters here; it comes from the label set by the constructor.
                Dim mstr2 As New OceanMaster(CInt(lblOceanMasterId.Text), #12:00:00 AM#, "", 0, "", "", #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, #12:00:00 AM#, "", "", Nothing, "", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                ' Only clientid is filled, which is enough to reference the selected consignee.
                _cons = New client(CType(cboConsignee.SelectedItem, client).clientid, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", #12:00:00 AM#, 0D)
                If rbNotifyClient.Checked Then
                    ' Only the name is carried, because the house stores notify as a plain name.
                    _notCl = New client(0, CType(cboNotify.SelectedItem, client).name, "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", #12:00:00 AM#, 0D)
                Else
                    _notAg = New shippingagent(0, CType(cboNotify.SelectedItem, shippingagent).name, "", "", "", "", "", "", "")
                End If
                Dim IDAuthor As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

                mstr.billoflading = txtBillLading.Text.Trim.ToUpper()
                mstr.consignee = _cons
                If chkbxShowInManifest.Checked Then
                    mstr.showInManifest = True
                Else
                    mstr.showInManifest = False
                End If
                If rbNotifyClient.Checked Then
                    mstr.notify = _notCl.name
                Else
                    mstr.notify = _notAg.name
                End If
                mstr.oceanmaster = mstr2

                ' A blank box gives 0; otherwise the trimmed text is converted on assignment to
                ' the property's type.
                mstr.weight = IIf(txtGrossWeight.Text.Trim = "", 0, txtGrossWeight.Text.Trim())
                mstr.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim())
                mstr.notes = txtNotes.Text.Trim.ToUpper()
                mstr.container_status = "CONSOLIDATION"
                ' agentNotify records which notify list the name came from.
                If rbNotifyAgent.Checked Then
                    mstr.agentNotify = True
                Else
                    mstr.agentNotify = False
                End If
                mstr.user = IDAuthor
                mstr.JobDescription = txtJobDescription.Text
                mstr.ConsignedTo = New client(ConsignedToId, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", #12:00:00 AM#, 0D)
                Dim hse As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)

                ' The returned object supplies norrarixid, which the shipper link, lblId and hseid
                ' depend on; Nothing means the save failed.
                hse = mstr.addnorrarix1
                If hse Is Nothing Then
                    lblMessage.Text = "Save Unsuccessful"
                    Worker.Start()
                    Exit Sub
                End If

                'Save house shippers
                If cboShippers.Text <> "" Then
                    ' The shipper link needs the id created by the save, so it can only run after
                    ' addnorrarix1.
                    Dim hid As Integer = hse.norrarixid
                    Dim shp As Integer = CType(cboShippers.SelectedItem, shippingagent).shippingagentid
                    ' Any error here is ignored, so the house is still reported as saved.
                    Try
                        hse.addnorrarixshipper(hid, shp)
                    Catch ex As Exception

                    End Try
                End If

                lblSaveResults.Text = "Save Successful"
                Worker.Start()

                fill_HouseListview()
                ' Locks the house fields and opens package entry for the new house, with one
                ' package and the house gross weight as defaults.
                pnlMain.Enabled = False
                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
                btnAddMorePackage.Enabled = True
                txtWeight.Text = txtGrossWeight.Text
                lblId.Text = hse.norrarixid
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                hseid = hse.norrarixid
                pnlPackage.Visible = True
                txtDescription.Text = ""
                nudNoOfPkgs.Value = 1
                txtWeight.Text = txtGrossWeight.Text
                btnSavePkg.Text = "&Save Pkg"
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False

            Catch ex As Exception

                ' An exception anywhere after validation ends here, so the form stays in its
                ' house-entry state.
                lblMessage.Text = "Save Unsuccessful"
                Worker.Start()
            End Try
        End If


    End Sub
End Class
