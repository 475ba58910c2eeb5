' A Windows Forms editor for the shipping containers of one ocean master record, whose id and BOL
' text come in through the two-argument constructor. On load it fetches the master's unit count
' asynchronously, fills the combos and lists the master's containers; clicking a row copies its
' columns into the entry panel. The btnAdd caption works as the form's state: "&Add" and "&Edit"
' unlock the panel and switch to "&Save" or "&Update", which call saveInfo or updateInfo, while
' btnExit's caption chooses between closing and cancelling. Result messages go to lblSaveResults,
' which the Worker timer blanks on its next tick.
Imports LansaVex

Public Class UIContainers
    ''' <summary>
    ''' Stays 0 unless the two-argument constructor sets it; the list query, save, update, import
    ''' and sync calls all use it to scope their work to one master.
    ''' </summary>
    Private masterid As Integer = 0

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal MId As Integer, ByVal BOL As String)
        InitializeComponent()

        lblBOL.Text = BOL
        masterid = MId
    End Sub

    Private Sub UIContainers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadMasterObj()

        Call loadcombos()
        Call fill_Listview()
    End Sub

    ''' <summary>
    ''' The subitem order built here (type 1, seal 2, weight 3, volume 4, status 5, package type 6,
    ''' description 7, count 8, id 9) is the index map lvContainers_Click reads back, so both must
    ''' change together.
    ''' </summary>
    Private Sub fill_Listview()
        Dim count As Integer = 0
        Dim s As New shipmentcontainer
        lvContainers.Items.Clear()
        Try
            Dim v As ArrayList = s.selectshipmentcontainer(masterid)
            For Each CI As shipmentcontainer In v
                Dim Ls = New ListViewItem(CI.containerNumber)
                With Ls.SubItems
                    .Add(CI.containerType)
                    .Add(CI.sealNumber)
                    .Add(CI.grossWeight)
                    .Add(CI.volume.ToString())
                    .Add(CI.containerStatus)
                    .Add(CI.Package.packagetype)
                    .Add(CI.Package.description)
                    .Add(CI.Package.NoOfPkgs)
                    .Add(CI.shipmentcontainerid)
                End With
                ' Each row carries its container object; Me.Tag is overwritten on each pass, so it
                ' ends up holding the last container listed.
                Ls.Tag = CI
                Me.Tag = CI
                lvContainers.Items.Add(Ls)
                count += 1
            Next
            ' The label shows the number of rows added, e.g. three containers give "3". If the
            ' query throws, the empty Catch leaves the list cleared and skips this label, cleaner
            ' and the button reset.
            lblNumber.Text = count

            ' Starting the timer means a result message set by a caller just before the refresh is
            ' blanked on the next tick.
            Worker.Start()
            cleaner()
            btnAdd.Enabled = True
            btnAdd.Text = "&Add"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The caption is the state, so each Case string must match the captions set elsewhere exactly,
    ''' ampersand included.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True

                btnAdd.Text = "&Save"
                btnAdd.ImageIndex = 5

                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3

                ' Locking the list stops a row click from loading another container into the panel
                ' mid-entry.
                lvContainers.Enabled = False
                btnDelete.Enabled = False
            ' The Edit path leaves btnDelete as lvContainers_Click set it, so delete stays
            ' available while editing.
            Case "&Edit"
                pnlMain.Enabled = True

                btnAdd.Text = "&Update"
                btnAdd.ImageIndex = 6

                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3

                lvContainers.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' Resets the entry fields and combos, then defaults status to "FULL" and package type to
    ''' "PACKAGE". txtDescription, nudNoOfPkgs and lblId are not touched. Blanking txtContainerNo
    ''' also blanks txtSealNumber through its TextChanged handler.
    ''' </summary>
    Private Sub cleaner()
        txtContainerNo.Text = ""
        txtGrossWeight.Text = 0
        txtVolume.Text = 0
        txtContainerNo.Text = ""

        txtSealNumber.Text = ""

        Call loadcombos()
        cboStatus.Text = "FULL"

        cboPackageType.Text = "PACKAGE"

    End Sub

    ''' <summary>
    ''' Runs on load and again on every cleaner call, so the combos are refilled at each reset.
    ''' </summary>
    Private Sub loadcombos()
        Dim lsti As New loadsticombos
        lsti.loadcontainertypes(cboContainerType)

        lsti.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' Acts as a one-shot: the first tick blanks the message and stops the timer until the next
    ''' Start.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles Worker.Tick
        lblSaveResults.Text() = ""
        Worker.Stop()
    End Sub

    ''' <summary>
    ''' ErrorMessages marks blank fields first; the same check below then blocks the insert, except
    ''' that status is marked but not required here.
    ''' </summary>
    Private Sub saveInfo()

        Call ErrorMessages()

        If txtContainerNo.Text = "" Or txtSealNumber.Text = "" Or txtGrossWeight.Text = "" Or cboContainerType.Text = "" Then
            lblSaveResults.Text = "Container Value(s) Required"
            Worker.Start()
        Else
            Try
                Dim Scont As New shipmentcontainer
                Dim pkg As New package(0, Nothing, Nothing, txtDescription.Text, cboPackageType.Text, "", Convert.ToInt32(nudNoOfPkgs.Value))

                ' This cast relies on a container type being selected. Typed text that matches no
                ' item leaves SelectedItem empty, and the Catch reports "Save Unsuccessful".
                Dim [ctype] As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")

                Dim master As New OceanMaster(masterid)

                Scont.master = master

                ' IIf evaluates both branches; blank text becomes 0, otherwise the text is
                ' assigned as entered, and any conversion failure lands in the Catch.
                Scont.grossWeight = IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)
                Scont.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)

                Scont.containerStatus = cboStatus.Text
                Scont.containerNumber = txtContainerNo.Text.ToUpper.Trim
                Scont.sealNumber = txtSealNumber.Text.ToUpper.Trim

                Scont.containerType = cboContainerType.Text
                Scont.Package = pkg

                ' On success the list is rebuilt, and the buttons are set either to Edit mode on
                ' the only container or back to Add mode.
                If Scont.addshipmentcontainer() Then
                    lblSaveResults.Text = "Save Successful"
                    Worker.Start()

                    Call cleaner()
                    Call fill_Listview()

                    pnlMain.Enabled = False
                    lvContainers.Enabled = True
                    btnDelete.Enabled = False

                    ' For example, after saving the first container of a master the list has one
                    ' row, so row 0 is selected, loaded into the panel through the click handler,
                    ' and btnAdd becomes "&Edit".
                    If lvContainers.Items.Count = 1 Then
                        lvContainers.Items(0).Selected = True
                        Call lvContainers_Click(lvContainers, EventArgs.Empty)
                        btnAdd.Text = "&Edit"
                        btnAdd.ImageIndex = 6
                        btnExit.Text = "&Cancel"
                        btnExit.ImageIndex = 3
                    Else
                        btnAdd.Text = "&Add"
                        btnAdd.ImageIndex = 0
                        btnExit.Text = "E&xit"
                        btnExit.ImageIndex = 8
                    End If
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                    Worker.Start()
                End If
            Catch ex As Exception
                lblSaveResults.Text = "Save Unsuccessful"
                Worker.Start()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the container the same way as saveInfo but without the blank-field gate, and takes
    ''' the record id from lblId, which lvContainers_Click filled. A non-numeric lblId or no
    ''' selected container type ends in the Catch.
    ''' </summary>
    Private Sub updateInfo()

        Call ErrorMessages()

        Try

            Dim Scont As New shipmentcontainer
            Dim [ctype] As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")

            Dim master As New OceanMaster(masterid)
            Dim th As New package(0, Nothing, Nothing, txtDescription.Text, cboPackageType.Text, "", Convert.ToInt32(nudNoOfPkgs.Value))

            Scont.master = master

            Scont.grossWeight = IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)
            Scont.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
            Scont.containerStatus = cboStatus.Text
            Scont.containerNumber = txtContainerNo.Text.ToUpper.Trim
            Scont.sealNumber = txtSealNumber.Text.ToUpper.Trim

            Scont.containerType = cboContainerType.Text
            ' Row 9 of the clicked item supplies this id.
            Scont.shipmentcontainerid = CInt(lblId.Text)
            Scont.Package = th

            If Scont.editshipmentcontainer() Then
                lblSaveResults.Text = "Update Successful"

                ' fill_Listview already calls cleaner and resets btnAdd, so the following cleaner
                ' repeats that reset.
                Call fill_Listview()
                Call cleaner()
            Else
                ' On a False result the panel stays enabled with the "&Update" caption so the user
                ' can retry, and Worker is not started, so this message stays up.
                lblSaveResults.Text = "Update Unsuccessful"
                Exit Sub

            End If

            lvContainers.Enabled = True

            Worker.Start()
            pnlMain.Enabled = False

            btnAdd.Text = "&Add"
            btnAdd.ImageIndex = 0
            btnExit.Text = "E&xit"
            btnExit.ImageIndex = 8
            btnDelete.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            Worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Only sets or clears ErrorProvider marks and returns nothing; callers make their own checks
    ''' before saving.
    ''' </summary>
    Private Sub ErrorMessages()
        If txtSealNumber.Text = "" Then
            ErrorProvider1.SetError(txtSealNumber, "Cannot leave blank")
        Else
            ErrorProvider1.SetError(txtSealNumber, "")
        End If

        If txtContainerNo.Text = "" Then
            ErrorProvider1.SetError(txtContainerNo, "Please enter container number")
        Else
            ErrorProvider1.SetError(txtContainerNo, "")
        End If

        If cboContainerType.Text = "" Then
            ErrorProvider1.SetError(cboContainerType, "Please select container type")
        Else
            ErrorProvider1.SetError(cboContainerType, "")
        End If

        If cboStatus.Text = "" Then
            ErrorProvider1.SetError(cboStatus, "Container Status")
        Else
            ErrorProvider1.SetError(cboStatus, "")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the record whose id lvContainers_Click put in lblId.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim response = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")

        If response = MsgBoxResult.Yes Then
            deleteInfo()
            Worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' An exception here is swallowed with no message shown; on success lblId goes back to 0 and
    ''' the form returns to Add mode.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim Scont As New shipmentcontainer

            Scont.shipmentcontainerid = CInt(lblId.Text)

            If Not Scont.deleteshipmentcontainer() Then
                lblSaveResults.Text = "Delete Unsuccessful"
                Worker.Start()
            Else

                lblSaveResults.Text = "Delete Successful"
                lblId.Text = 0

                lvContainers.Enabled = True
                Worker.Start()

                Call cleaner()

                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                Call fill_Listview()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Also called directly by saveInfo after it selects row 0. With no selected row,
    ''' SelectedItems(0) throws and the empty Catch leaves the panel unchanged.
    ''' </summary>
    Private Sub lvContainers_Click(sender As Object, e As EventArgs) Handles lvContainers.Click
        Try

            Dim lstvi As ListViewItem = lvContainers.SelectedItems(0)
            txtContainerNo.Text = lstvi.Text
            cboContainerType.Text = lstvi.SubItems(1).Text
            ' This must follow the container number assignment, because the TextChanged handler
            ' copies the number into txtSealNumber first.
            txtSealNumber.Text = lstvi.SubItems(2).Text
            txtGrossWeight.Text = lstvi.SubItems(3).Text
            txtDescription.Text = lstvi.SubItems(7).Text
            cboPackageType.Text = lstvi.SubItems(6).Text

            txtVolume.Text = lstvi.SubItems(4).Text
            cboStatus.Text = lstvi.SubItems(5).Text
            nudNoOfPkgs.Text = lstvi.SubItems(8).Text
            lblId.Text = lstvi.SubItems(9).Text


            lstvi = Nothing

            btnDelete.Enabled = True

            btnAdd.Text = "&Edit"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" is treated as Cancel: the panel is reset and the form
        ' returns to Add mode.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()

            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnAdd.Enabled = True

                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                lvContainers.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub btnLoadExcel_Click(sender As Object, e As EventArgs) Handles btnLoadExcel.Click
        Try

            ' The dialog is modal; the list is refreshed afterwards by the Activated handler, not
            ' here.
            Dim loadex As New UIImportContainerNumbers(masterid)
            loadex.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub UIContainers_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' When no add or edit is in progress, this runs every time the form regains focus, including
        ' when the import dialog closes, so imported containers show up. The refresh also calls
        ' cleaner and resets btnAdd to "&Add".
        If Not pnlMain.Enabled Then Call fill_Listview()

    End Sub

    Private Sub lnkSyncNumbers_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSyncNumbers.LinkClicked
        Dim ocmaster As New OceanMaster(masterid)

        ' Only a True result reloads lblNoOfUnits; the container list itself is not refreshed
        ' here.
        If ocmaster.CorrectshipmentcontainerNo(masterid) = True Then
            Call LoadMasterObj()

        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Every change to the container number, including those made by cleaner and
    ''' lvContainers_Click, overwrites the seal number.
    ''' </summary>
    Private Sub txtContainerNo_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNo.TextChanged
        txtSealNumber.Text = txtContainerNo.Text
    End Sub

    ''' <summary>
    ''' As an Async Sub it is not awaited by the Load handler, so lblNoOfUnits fills in when the
    ''' query completes; a failure is swallowed and the label keeps its previous text.
    ''' </summary>
    Private Async Sub LoadMasterObj()
        Try
            Dim ocmaster As New OceanMaster(masterid)
            ocmaster = Await ocmaster.selectmasterByMasterIDObj()

            lblNoOfUnits.Text = ocmaster.noofunits

        Catch ex As Exception

        End Try
    End Sub
End Class
