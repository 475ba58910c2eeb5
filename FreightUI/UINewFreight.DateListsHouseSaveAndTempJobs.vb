' Loads ocean master records into the lvResults list view, either by a date range or by container
' number, and saves house records with their packages and an optional temp job. The dated search
' stores its results in the shared field _ar, which fill_Listview2 later re-renders with the job
' number as the first column, so the dated search has to run first. Each loader gives every row
' the same subitem positions, so index 3 is always the ETA and index 18 the ocean master id. When
' exactly one row comes back, the form's fields are filled from that row and the add button reads
' Edit; otherwise the form is reset and it reads Add. saveHouse reads omid, which the loaders set,
' and sets ohid, which the package and temp job calls then use.
Imports MySql.Data.MySqlClient
Imports MailKit
Imports MimeKit
Imports LansaVex
Imports System.Data.SqlClient
Imports System.Math
Imports System.Deployment.Application
Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Searches masters by ETA or by sailing date between mdate1 and mdate2, depending on rbETA,
    ''' and keeps the list in _ar for fill_Listview2. Rows here start with the bill of lading, and
    ''' index 1 holds the voyage, which the single-row fill below skips.
    ''' </summary>
    Private Sub fill_Listview3(ByVal mdate1 As Date, ByVal mdate2 As Date)
        Dim c As Integer = 0
        ' This instance exists only to call the select methods. The For Each loop reuses m as its
        ' variable, so its constructor values are never shown.
        Dim m As OceanMaster
        m = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        ' Cleared first so that c, counted below, always equals the number of items in the list.
        lvResults.Items.Clear()
        Try
            If rbETA.Checked Then
                _ar = m.selectmasterbyeta(mdate1, mdate2, direction)
            Else
                _ar = m.selectmasterbysailingdate(mdate1, mdate2, direction)
            End If
            ' The select method has already shown its error.
            If _ar Is Nothing Then Exit Sub

            ' Each subitem's position is fixed, and the single-row fill reads by index: 2 port of
            ' loading, 3 ETA, 7 weight, 8 volume, 9 container, 17 direction, 18 master id, 19
            ' container type, 28 stamp, 29 box file number.
            For Each m In _ar
                Dim lvi As New ListViewItem(m.billoflading.ToString())
                With lvi.SubItems
                    .Add(m.voyage.ToString())
                    .Add(m.portofloading.name)
                    .Add(m.eta)
                    .Add(m.bookingnumber)
                    .Add(m.noofunits)
                    .Add(m.sailingdate.ToString())
                    .Add(m.grossweight)
                    .Add(m.volume.ToString())
                    .Add(m.containernumber.ToString())
                    .Add(m.shippingline.name.ToString())
                    .Add(m.loadingterminal.name)
                    .Add(m.portofdischarge.name)
                    .Add(m.mastervessel.name.ToString())
                    .Add(m.forwardingagent.name.ToString())
                    .Add(m.destinationagent.name.ToString())
                    .Add(m.destshipsagent.name.ToString())
                    .Add(m.direction.ToString())
                    .Add(m.oceanmasterid.ToString())
                    .Add(m.mycontainertype.containertypename + " " + m.mycontainertype.containertype)
                    .Add(m.sealnumber)
                    .Add(m.CEPSRotation)
                    .Add(m.dischargeterminal.name)
                    .Add(m.dischargeterminal.terminalCode)
                    .Add(m.portoftransit.name)
                    .Add(m.portoftransit.code)
                    .Add(m.portofdischarge.code)
                    .Add(m.rotationDate)
                    .Add(m.stamp)
                    .Add(m.BoxFileNo)
                End With

                ' The row keeps its master, so handlers can read the full record rather than parse
                ' the column text.
                lvi.Tag = m

                ' Reset on every pass, so after the loop the form's Tag holds the last master in
                ' the list.
                Me.Tag = m

                lvResults.Items.Add(lvi)
                c = c + 1
            Next

            ' One result reads "1 Record Found". Any other count, including zero, uses the plural,
            ' for example "0 Records Found" or "3 Records Found".
            If c = 1 Then
                lblResults.Text = CStr(1) & " Record Found"
            Else
                lblResults.Text = c & " Records Found"
            End If

            ' Started after the count label is set, as the save messages in saveHouse also do.
            Worker.Start()

            ' Only a single match fills the form. With zero or several matches the entry fields
            ' are reset before Add is offered.
            If lvResults.Items.Count = 1 Then

                Dim lvi As ListViewItem
                With lvResults
                    lvi = .Items(0)
                    Me.txtBillLading.Text = lvi.Text
                    cboPortOfLoading.Text = lvi.SubItems(2).Text
                    ' The ETA text is converted to a Date here. If it does not parse, the
                    ' exception goes to the Catch, which shows its message, and every field below
                    ' keeps its old value.
                    dtpETA.Value = lvi.SubItems(3).Text
                    txtBookNo.Text = lvi.SubItems(4).Text
                    txtGrossWeight.Text = lvi.SubItems(7).Text
                    txtVolume.Text = lvi.SubItems(8).Text
                    txtContainerNo.Text = lvi.SubItems(9).Text
                    cboShippingLine.Text = lvi.SubItems(10).Text
                    cboPortOfDischarge.Text = lvi.SubItems(12).Text
                    cboVessel.Text = lvi.SubItems(13).Text
                    cboLoadingForwarder.Text = lvi.SubItems(14).Text
                    ' Only the exact text "Import" ticks the box. Every other direction value,
                    ' including an empty one, clears it.
                    If lvi.SubItems(17).Text = "Import" Then
                        Me.chkboxImport.Checked = True
                    Else
                        Me.chkboxImport.Checked = False
                    End If
                    ' omid takes the ocean master id from column 18, and saveHouse later builds
                    ' its master from it, so a house saved after this attaches to this master.
                    ' CInt throws on text that is not a number, and that ends in the Catch.
                    omid = CInt(lvi.SubItems(18).Text)

                    omid = CInt(lvi.SubItems(18).Text)

                    cboContainerType.Text = lvi.SubItems(19).Text

                    ' Filled from column 28, the master's stamp. The text is converted to a Date
                    ' on assignment, and a value that does not convert throws into the Catch,
                    ' leaving the box file number unset.
                    dtpDateReceived.Value = lvi.SubItems(28).Text
                    txtBoxFileNo.Text = lvi.SubItems(29).Text

                End With
                ' Edit shows that the single match is loaded and that omid holds that master's id.
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                ' cleaner sets omid to 0, so a house saved after a search with no single match is
                ' built with master id 0.
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Re-renders the results already in _ar with the job number as the first column and the bill
    ''' of lading moved to index 1, keeping every other index as in the dated search. It runs no
    ''' query itself.
    ''' </summary>
    Private Sub fill_Listview2()

        'var that hold containter count
        Dim c As Integer = 0
        Dim master As OceanMaster
        master = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        lvResults.Items.Clear()
        ' _ar must already hold a date search's results. When it is Nothing the loop throws, and
        ' the Catch shows the error with the list cleared.
        Try
            'do this for all contiainer  
            For Each master In _ar

                ' Column 0 is the job number here, which the single-row fill copies to
                ' lblJobNumber.
                Dim lvi As New ListViewItem(master.JobNumber.ToString())
                With lvi.SubItems
                    .Add(master.billoflading.ToString())
                    .Add(master.portofloading.name)
                    .Add(master.eta)
                    .Add(master.bookingnumber)
                    .Add(master.noofunits)
                    .Add(master.sailingdate.ToString())
                    .Add(master.grossweight)
                    .Add(master.volume.ToString())
                    .Add(master.containernumber.ToString())
                    .Add(master.shippingline.name.ToString())
                    .Add(master.loadingterminal.name)
                    .Add(master.portofdischarge.name)
                    .Add(master.mastervessel.name.ToString())
                    .Add(master.forwardingagent.name.ToString())
                    .Add(master.destinationagent.name.ToString())
                    .Add(master.destshipsagent.name.ToString())
                    .Add(master.direction.ToString())
                    .Add(master.oceanmasterid.ToString())
                    .Add(master.mycontainertype.containertypename + " " + master.mycontainertype.containertype)
                    .Add(master.sealnumber)
                    .Add(master.CEPSRotation)
                    .Add(master.dischargeterminal.name)
                    .Add(master.dischargeterminal.terminalCode)
                    .Add(master.portoftransit.name)
                    .Add(master.portoftransit.code)
                    .Add(master.portofdischarge.code)
                    .Add(master.rotationDate)
                    .Add(master.stamp)
                    .Add(master.BoxFileNo)
                End With

                lvi.Tag = master

                Me.Tag = master

                lvResults.Items.Add(lvi)
                c = c + 1
            Next

            If c = 1 Then
                lblResults.Text = CStr(1) & " Record Found"

            Else
                lblResults.Text = c & " Records Found"
            End If

            Worker.Start()

            ' Unlike the dated search, a single match here also loads the house list and its
            ' packages.
            If lvResults.Items.Count = 1 Then

                Dim lvi As ListViewItem
                With lvResults
                    lvi = .Items(0)
                    lblJobNumber.Text = lvi.Text
                    Me.txtBillLading.Text = lvi.SubItems(1).Text
                    cboPortOfLoading.Text = lvi.SubItems(2).Text
                    dtpETA.Value = lvi.SubItems(3).Text
                    txtBookNo.Text = lvi.SubItems(4).Text
                    txtGrossWeight.Text = lvi.SubItems(7).Text
                    txtVolume.Text = lvi.SubItems(8).Text
                    txtContainerNo.Text = lvi.SubItems(9).Text
                    cboShippingLine.Text = lvi.SubItems(10).Text
                    cboPortOfDischarge.Text = lvi.SubItems(12).Text
                    cboVessel.Text = lvi.SubItems(13).Text
                    cboLoadingForwarder.Text = lvi.SubItems(14).Text
                    If lvi.SubItems(17).Text = "Import" Then
                        chkboxImport.Checked = True
                    Else
                        chkboxImport.Checked = False
                    End If
                    omid = CInt(lvi.SubItems(18).Text)
                    cboContainerType.Text = lvi.SubItems(19).Text

                    omid = CInt(lvi.SubItems(18).Text)
                    dtpDateReceived.Value = lvi.SubItems(28).Text
                    txtBoxFileNo.Text = lvi.SubItems(29).Text

                    ' The house list is filled before fillPackage is called, and fillPackage reads
                    ' ohid as it stands after that call.
                    fill_HouseListview()
                    fillPackage(ohid)

                End With
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
            ' Shows how many rows were added before the failure. If the third master throws while
            ' its subitems are built, only two items were added, giving "2 Records Found".
            lblResults.Text = lvResults.Items.Count & " Records Found"
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Searches masters by the text in txtSearchContainerNo, with direction and the current user
    ''' id, into a local list, so _ar and the results of the last dated search are left unchanged.
    ''' </summary>
    Private Sub fill_Listview3()

        'var that hold containter count
        Dim c As Integer = 0
        Dim master As OceanMaster
        Dim ar As ArrayList
        master = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        lvResults.Items.Clear()
        Try
            ' The box text is passed as typed, without trimming.
            ar = master.selectmasterbycontainernumber(txtSearchContainerNo.Text, direction, ModMain.myuserid)
            ' selectmasterbycontainernumber has already shown its error.
            If ar Is Nothing Then Exit Sub
            'do this for all contiainer  
            For Each master In ar

                ' Same layout as fill_Listview2, job number first and bill of lading at index 1,
                ' so the single-row fill below uses the same indices.
                Dim lvi As New ListViewItem(master.JobNumber.ToString())
                With lvi.SubItems
                    .Add(master.billoflading.ToString())
                    .Add(master.portofloading.name)
                    .Add(master.eta)
                    .Add(master.bookingnumber)
                    .Add(master.noofunits)
                    .Add(master.sailingdate.ToString())
                    .Add(master.grossweight)
                    .Add(master.volume.ToString())
                    .Add(master.containernumber.ToString())
                    .Add(master.shippingline.name.ToString())
                    .Add(master.loadingterminal.name)
                    .Add(master.portofdischarge.name)
                    .Add(master.mastervessel.name.ToString())
                    .Add(master.forwardingagent.name.ToString())
                    .Add(master.destinationagent.name.ToString())
                    .Add(master.destshipsagent.name.ToString())
                    .Add(master.direction.ToString())
                    .Add(master.oceanmasterid.ToString())
                    .Add(master.mycontainertype.containertypename + " " + master.mycontainertype.containertype)
                    .Add(master.sealnumber)
                    .Add(master.CEPSRotation)
                    .Add(master.dischargeterminal.name)
                    .Add(master.dischargeterminal.terminalCode)
                    .Add(master.portoftransit.name)
                    .Add(master.portoftransit.code)
                    .Add(master.portofdischarge.code)
                    .Add(master.rotationDate)
                    .Add(master.stamp)
                    .Add(master.BoxFileNo)

                End With

                lvi.Tag = master

                Me.Tag = master

                lvResults.Items.Add(lvi)
                c = c + 1
            Next

            If c = 1 Then
                lblResults.Text = CStr(1) & " Record Found"

            Else
                lblResults.Text = c & " Records Found"
            End If

            Worker.Start()

            If lvResults.Items.Count = 1 Then

                Dim lvi As ListViewItem
                With lvResults
                    lvi = .Items(0)
                    lblJobNumber.Text = lvi.Text
                    Me.txtBillLading.Text = lvi.SubItems(1).Text
                    cboPortOfLoading.Text = lvi.SubItems(2).Text
                    dtpETA.Value = lvi.SubItems(3).Text
                    txtBookNo.Text = lvi.SubItems(4).Text
                    txtGrossWeight.Text = lvi.SubItems(7).Text
                    txtVolume.Text = lvi.SubItems(8).Text
                    txtGrossWeight.Text = lvi.SubItems(7).Text
                    txtVolume.Text = lvi.SubItems(8).Text
                    txtContainerNo.Text = lvi.SubItems(9).Text
                    cboShippingLine.Text = lvi.SubItems(10).Text
                    cboPortOfDischarge.Text = lvi.SubItems(12).Text
                    cboVessel.Text = lvi.SubItems(13).Text
                    cboLoadingForwarder.Text = lvi.SubItems(14).Text
                    If lvi.SubItems(17).Text = "Import" Then
                        chkboxImport.Checked = True
                    Else
                        chkboxImport.Checked = False
                    End If
                    omid = CInt(lvi.SubItems(18).Text)
                    cboContainerType.Text = lvi.SubItems(19).Text

                    dtpDateReceived.Value = lvi.SubItems(28).Text
                    txtBoxFileNo.Text = lvi.SubItems(29).Text

                    ' As in fill_Listview2, the house list is loaded before the packages for ohid.
                    fill_HouseListview()
                    fillPackage(ohid)

                End With

                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the entry fields to their defaults for a new record, without touching the results
    ''' list or its label.
    ''' </summary>
    Private Sub cleaner()

        txtBillLading.Text = ""
        txtBookNo.Text = ""
        txtBoxFileNo.Text = ""
        dtpETA.Text = ""
        ' Zero means no master is selected, and saveHouse passes omid straight to its OceanMaster.
        omid = 0
        txtNotes.Text = ""
        ' Weight and volume default to 1 rather than blank, so the required gross weight check in
        ' saveHouse passes on a fresh form.
        txtGrossWeight.Text = "1"
        txtVolume.Text = "1"
        txtContainerNo.Text = ""
        chkbxTempJob.Checked = False
        ' Combos are reloaded through loadcombos rather than cleared one by one here.
        loadcombos()

        txtDescription.Text = ""
        nudNoOfPkgs.Value = 1

        txtDescription.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the text of direct children of pnlMain whose runtime type is exactly StiComboBox. The
    ''' type comparison is exact, so a subclass of that combo is left alone, and controls inside
    ''' nested containers are not reached.
    ''' </summary>
    Private Sub clear()

        Dim ctrl As Control
        Dim tb As New TextBox
        Dim cb As New Stimulsoft.Controls.StiComboBox

        ' Enumerate through each control on the panel.
        For Each ctrl In pnlMain.Controls

            If ctrl.GetType Is cb.GetType Then
                ctrl.Text = ""
            End If

        Next

    End Sub

    ''' <summary>
    ''' Saves a house for the current master. It checks the required fields and builds the record
    ''' from the form. On success it sets ohid to the new id, then saves the packages and, if
    ''' ticked, the temp job.
    ''' </summary>
    Private Sub saveHouse()
        ' The check is on the raw text, so a gross weight made only of spaces passes here and is
        ' turned into 0 below.
        If txtBillLading.Text = "" Or cboConsignee.Text = "" Or txtGrossWeight.Text = "" Then
            lblMessage.Text = "Value Required"
            Exit Sub
        End If

        Try
            Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' Only omid is taken from the form. The other master values are the same defaults the
            ' searches use.
            Dim masterp As New OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ' SelectedItem must be a client. If the typed consignee selects no item, this throws
            ' and the Catch ends the save with a message. Only the client id is carried
            ' over.
            _cons = New client(DirectCast(cboConsignee.SelectedItem, client).clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            ' The user is built from ModMain.myuserid alone, with fixed flags, and attached to the
            ' house below.
            Dim currentUser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            house.billoflading = txtBillLading.Text.Trim.ToUpper
            house.consignee = _cons
            house.ConsignedTo = _cons
            house.notify = cboConsignee.Text
            house.oceanmaster = masterp

            ' Blank trimmed text gives 0, otherwise the trimmed text itself. For example, "  "
            ' passes the check above and stores 0, while " 12.5 " stores "12.5", converted to the
            ' weight property's type.
            house.weight = IIf(txtGrossWeight.Text.Trim = "", 0, txtGrossWeight.Text.Trim)
            ' Volume has no required check, so an empty box also stores 0.
            house.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
            house.notes = txtNotes.Text.Trim.ToUpper
            house.container_status = "FREIGHT"
            house.PlaceOfDelivery = "DIRECT"
            house.user = currentUser
            Dim ohs As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' addnorrarix returns the saved record, or Nothing when the save fails.
            ohs = house.addnorrarix()
            If ohs Is Nothing Then
                lblMessage.Text = "Consignee saving unsuccessful"
                Worker.Start()
                Exit Sub
            Else
                noHouse = False
                ' ohid must be set before savePackages and saveTempJob run, since both work from
                ' the new house's id.
                ohid = ohs.norrarixid
                savePackages()
                If chkbxTempJob.Checked = True Then
                    saveTempJob()
                End If
                ' The house list is refreshed only after the packages and the temp job are saved.
                fill_HouseListview()
                lblMessage.Text = "Consignee saving successful"
                Worker.Start()
                Exit Sub
            End If
        Catch ex As Exception
            lblMessage.Text = "Consignee saving unsuccessful: " & ex.Message
            Worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' The empty house exists only to make the instance call. The house acted on is the one whose
    ''' id is in ohid.
    ''' </summary>
    Private Sub saveTempJob()
        Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        house.saveTempJob(ohid)

    End Sub

    ''' <summary>
    ''' Removes the temp job for the current ohid, using the same empty house pattern.
    ''' </summary>
    Private Sub DeleteTempJob()
        Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        house.DeleteTempJob(ohid)

    End Sub

    ''' <summary>
    ''' Looks up the temporary job number for ohid. The call's result, if any, is not kept here.
    ''' </summary>
    Private Sub SelectTempJob()
        Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        house.SelecttemporaryJobNumber(ohid)

    End Sub

End Class
