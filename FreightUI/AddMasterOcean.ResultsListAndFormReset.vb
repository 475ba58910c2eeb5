' Lists ocean master records in lvResults and, when exactly one record comes back, copies its
' fields into the form's edit controls; otherwise it resets the form. Each filler clears the list,
' walks an ArrayList of OceanMaster (the form's _ar, or a fresh query by ETA or sailing date in
' the dated overload) and adds one row per record with the record in the row's Tag. It then sets
' the count label and calls Worker.Start. The single-record path reads values back out of the
' row's sub-item text by position, so the Add order in each method and the indices read later must
' stay in step. fill_Listview writes 40 sub-items starting with JobType; the other fillers write
' 28 starting with voyage. cleaner blanks the inputs, reloads the combos and resets the ids, and
' it is the zero-or-many branch of every filler.
Imports LansaVex

Partial Public Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills from the form's _ar using the wide 41-column layout, which adds job type, box file,
    ''' job number, container mix, department, freight flags and container counts, and then loads a
    ''' single result into the form, including those fields.
    ''' </summary>
    Private Sub fill_Listview()

        Dim counter As Integer = 0
        ' Clearing first means a Nothing result or a failure leaves the list empty rather than
        ' holding the previous search.
        lvResults.Items.Clear()
        ' Any exception here ends the method and shows its message. Controls already set before the
        ' failing line keep their new values.
        Try
            ' A failed query returns Nothing after its own message.
            If _ar Is Nothing Then Exit Sub
            For Each oc As OceanMaster In _ar
                ' The row text is sub-item 0, so the first Add below becomes sub-item 1 (JobType).
                ' The index read back later for each field is its position in this list plus one.
                Dim lvi As New ListViewItem(oc.billoflading.ToString())
                With lvi.SubItems
                    .Add(oc.JobType)
                    .Add(oc.portofloading.name)
                    .Add(oc.eta)
                    .Add(oc.bookingnumber)
                    .Add(oc.noofunits)
                    .Add(oc.sailingdate.ToString())
                    .Add(oc.grossweight)
                    .Add(oc.volume.ToString())
                    .Add(oc.containernumber.ToString())
                    .Add(oc.shippingline.name.ToString())
                    .Add(oc.loadingterminal.name)
                    .Add(oc.portofdischarge.name)
                    .Add(oc.mastervessel.name.ToString())
                    .Add(oc.forwardingagent.name.ToString())
                    .Add(oc.destinationagent.name.ToString())
                    .Add(oc.destshipsagent.name.ToString())
                    .Add(oc.direction.ToString())
                    .Add(oc.oceanmasterid)
                    ' Name and type are joined with one space. A name "General" with type "40"
                    ' shows as "General 40", and that joined text is later put back into
                    ' cboContainerType.
                    .Add(oc.mycontainertype.containertypename + " " + oc.mycontainertype.containertype)
                    .Add(oc.sealnumber)
                    .Add(oc.CEPSRotation)
                    .Add(oc.dischargeterminal.name)
                    .Add(oc.dischargeterminal.terminalCode)
                    .Add(oc.portoftransit.name)
                    .Add(oc.portoftransit.code)
                    .Add(oc.portofdischarge.code)
                    .Add(oc.rotationDate)
                    .Add(oc.stamp)
                    .Add(oc.BoxFileNo)
                    .Add(oc.JobNumber)
                    .Add(oc.ContainerMix)
                    .Add(oc.voyage.ToString)
                    .Add(oc.Airfreight)
                    .Add(oc.CARLCL)
                    .Add(oc.LCL)
                    .Add(oc.FCL)
                    .Add(oc.Dept.name)
                    .Add(oc.EstimateBL)
                    .Add(oc.T20FT)
                    .Add(oc.F40FT)
                End With
                ' Each row carries its own record in Tag. The form's Tag is overwritten on every
                ' pass, so after the loop it holds the last record added.
                lvi.Tag = oc
                Me.Tag = oc
                lvResults.Items.Add(lvi)
                counter += 1
            Next

            ' Chooses singular or plural wording: 1 gives "1 Record Found", while 0 gives "0
            ' Records Found" and 3 gives "3 Records Found".
            If counter = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counter & " Records Found"
            End If
            ' Reached on every pass where _ar was not Nothing, including when it held no records,
            ' and before the single-record fields are loaded.
            Worker.Start()
            ' Only an exact count of one auto-loads the form. Zero rows or several rows go to the
            ' reset branch instead.
            If lvResults.Items.Count = 1 Then
                Dim lvi As ListViewItem = lvResults.Items.Item(0)
                ' Sub-item 33 is Airfreight. CBool must be able to convert its text, or the
                ' exception stops the load at this point.
                If CBool(lvi.SubItems(33).Text) = True Then

                    chkbxAirFreight.Checked = True

                Else

                    chkbxAirFreight.Checked = False
                End If
                ' Sub-items 36 and 35 are FCL and LCL. They are tested one after the other, so
                ' rbLCL's assignment runs last.
                If CBool(lvi.SubItems(36).Text) = True Then

                    rbFCL.Checked = True

                Else

                    rbFCL.Checked = False
                End If
                If CBool(lvi.SubItems(35).Text) = True Then

                    rbLCL.Checked = True

                Else

                    rbLCL.Checked = False
                End If

                If CBool(lvi.SubItems(38).Text) = True Then

                    chkbxEstimate.Checked = True

                Else

                    chkbxEstimate.Checked = False
                End If

                ' Sub-item 34 is CARLCL, converted with CDec into the car count.
                nudCars.Value = CDec(lvi.SubItems(34).Text)
                txtBillLading.Text = lvi.Text
                txtVoyage.Text = lvi.SubItems(32).Text
                cboPortOfLoading.Text = lvi.SubItems(2).Text
                dtpETA.Value = CDate(lvi.SubItems(3).Text)
                txtBookNo.Text = lvi.SubItems(4).Text
                nudNoOfUnits.Text = lvi.SubItems(5).Text
                dtpSailingDate.Value = CDate(lvi.SubItems(6).Text)
                txtGrossWeight.Text = lvi.SubItems(7).Text
                txtVolume.Text = lvi.SubItems(8).Text
                txtContainerNo.Text = lvi.SubItems(9).Text
                cboShippingLine.Text = lvi.SubItems(10).Text
                cboLoadTerminal.Text = lvi.SubItems(11).Text
                cboPortOfDischarge.Text = lvi.SubItems(12).Text
                cboVessel.Text = lvi.SubItems(13).Text
                cboLoadingForwarder.Text = lvi.SubItems(14).Text
                cboDestForwarder.Text = lvi.SubItems(15).Text
                cboDestShipsAgent.Text = lvi.SubItems(16).Text
                ' The loaded record's direction replaces shipDirection, so a later dated search
                ' filters by this record's direction.
                shipDirection = lvi.SubItems(17).Text
                ' omid takes the record's oceanmasterid. cleaner sets it back to 0.
                omid = CInt(lvi.SubItems(18).Text)
                cboContainerType.Text = lvi.SubItems(19).Text
                txtSealNumber.Text = lvi.SubItems(20).Text
                txtCepsRotation.Text = lvi.SubItems(21).Text
                cboDischargeTerminal.Text = lvi.SubItems(22).Text
                txtDischargeTerminalCode.Text = lvi.SubItems(23).Text
                cboPortofTransit.Text = lvi.SubItems(24).Text
                txtTransitPortCode.Text = lvi.SubItems(25).Text
                txtDischargePortCode.Text = lvi.SubItems(26).Text
                dtpRotationDate.Value = CDate(lvi.SubItems(27).Text)
                dtpDateReceived1.Value = CDate(lvi.SubItems(28).Text)
                txtBoxFileNo.Text = lvi.SubItems(29).Text
                lblJobNumber.Text = lvi.SubItems(30).Text
                txtContainerMix.Text = lvi.SubItems(31).Text
                cboDept.Text = lvi.SubItems(37).Text
                ' Maps the JobType text to a radio button. Any other text leaves all three as they
                ' were.
                If lvi.SubItems(1).Text = "CONSOLIDATION" Then
                    rbConsoClearing.Checked = True
                ElseIf lvi.SubItems(1).Text = "PICKUP" Then
                    rbPickup.Checked = True
                ElseIf lvi.SubItems(1).Text = "FREE HAND SHIPMENT" Then
                    rbFreehand.Checked = True
                End If
                ' Sub-items 39 and 40 are T20FT and F40FT.
                nud20FT.Value = CDec(lvi.SubItems(39).Text)
                nud40FT.Value = CDec(lvi.SubItems(40).Text)

                ' With one record loaded, the add button becomes an edit button and house entries
                ' are allowed. The & marks the Alt-key letter.
                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
            Else
                ' Zero or several rows: the form is reset and house entries are disabled until a
                ' single record is loaded.
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
                ' Set after cleaner, so it replaces the "&Cancel" that cleaner writes. Only this
                ' method shows "E&xit" in the reset branch.
                btnExit.Text = "E&xit"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Queries directly by date range and fills the narrow 29-column layout. rbETA chooses between
    ''' searching by ETA or by sailing date, and both queries also take shipDirection.
    ''' </summary>
    Private Sub fill_Listview3(ByVal dtpfrom As Date, ByVal dtpto As Date)
        Dim counter As Integer = 0
        Dim x As New OceanMaster
        ' This local hides the form's _ar, so the result of this query is not kept for
        ' fill_Listview, fill_Listview2 or fill_Listview3.
        Dim _ar As ArrayList
        lvResults.Items.Clear()
        Try
            If rbETA.Checked Then
                _ar = x.selectmasterbyeta(dtpfrom, dtpto, shipDirection)
            Else
                _ar = x.selectmasterbysailingdate(dtpfrom, dtpto, shipDirection)
            End If
            ' Leaves before the count label is updated, so the label keeps its previous text while
            ' the list is empty.
            If _ar Is Nothing Then Exit Sub
            For Each oc As OceanMaster In _ar
                Dim lvi As New ListViewItem(oc.billoflading.ToString())
                With lvi.SubItems
                    ' In this layout sub-item 1 is voyage, not JobType. Reading this row with
                    ' fill_Listview's indices would pick up different fields.
                    .Add(oc.voyage.ToString)
                    .Add(oc.portofloading.name)
                    .Add(oc.eta)
                    .Add(oc.bookingnumber)
                    .Add(oc.noofunits)
                    .Add(oc.sailingdate.ToString())
                    .Add(oc.grossweight)
                    .Add(oc.volume.ToString())
                    .Add(oc.containernumber.ToString())
                    .Add(oc.shippingline.name.ToString())
                    .Add(oc.loadingterminal.name)
                    .Add(oc.portofdischarge.name)
                    .Add(oc.mastervessel.name.ToString())
                    .Add(oc.forwardingagent.name.ToString())
                    .Add(oc.destinationagent.name.ToString())
                    .Add(oc.destshipsagent.name.ToString())
                    .Add(oc.direction.ToString())
                    .Add(oc.oceanmasterid.ToString())
                    .Add(oc.mycontainertype.containertypename + " " + oc.mycontainertype.containertype)
                    .Add(oc.sealnumber)
                    .Add(oc.CEPSRotation)
                    .Add(oc.dischargeterminal.name)
                    .Add(oc.dischargeterminal.terminalCode)
                    .Add(oc.portoftransit.name)
                    .Add(oc.portoftransit.code)
                    .Add(oc.portofdischarge.code)
                    .Add(oc.rotationDate)
                    .Add(oc.stamp)
                End With
                lvi.Tag = oc
                Me.Tag = oc
                lvResults.Items.Add(lvi)
                counter += 1
            Next

            If counter = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counter & " Records Found"
            End If
            Worker.Start()
            ' The single-record load covers sub-items 1 to 28 only. Box file, job number,
            ' department, freight flags and container counts keep whatever values they already
            ' had.
            If lvResults.Items.Count = 1 Then
                Dim lvi As ListViewItem = lvResults.Items.Item(0)
                txtBillLading.Text = lvi.Text
                txtVoyage.Text = lvi.SubItems(1).Text
                cboPortOfLoading.Text = lvi.SubItems(2).Text
                dtpETA.Value = CDate(lvi.SubItems(3).Text)
                txtBookNo.Text = lvi.SubItems(4).Text
                nudNoOfUnits.Text = lvi.SubItems(5).Text
                dtpSailingDate.Value = CDate(lvi.SubItems(6).Text)
                txtGrossWeight.Text = lvi.SubItems(7).Text
                txtVolume.Text = lvi.SubItems(8).Text
                txtContainerNo.Text = lvi.SubItems(9).Text
                cboShippingLine.Text = lvi.SubItems(10).Text
                cboLoadTerminal.Text = lvi.SubItems(11).Text
                cboPortOfDischarge.Text = lvi.SubItems(12).Text
                cboVessel.Text = lvi.SubItems(13).Text
                cboLoadingForwarder.Text = lvi.SubItems(14).Text
                cboDestForwarder.Text = lvi.SubItems(15).Text
                cboDestShipsAgent.Text = lvi.SubItems(16).Text
                ' The loaded record's direction replaces shipDirection, which the next call of
                ' this method passes to the query.
                shipDirection = lvi.SubItems(17).Text
                omid = CInt(lvi.SubItems(18).Text)
                cboContainerType.Text = lvi.SubItems(19).Text
                txtSealNumber.Text = lvi.SubItems(20).Text
                txtCepsRotation.Text = lvi.SubItems(21).Text
                cboDischargeTerminal.Text = lvi.SubItems(22).Text
                txtDischargeTerminalCode.Text = lvi.SubItems(23).Text
                cboPortofTransit.Text = lvi.SubItems(24).Text
                txtTransitPortCode.Text = lvi.SubItems(25).Text
                txtDischargePortCode.Text = lvi.SubItems(26).Text
                dtpRotationDate.Value = CDate(lvi.SubItems(27).Text)
                ' Sub-item 28 is the record's stamp, shown as the date received. CDate must be
                ' able to parse its text.
                dtpDateReceived1.Value = CDate(lvi.SubItems(28).Text)
                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                ' cleaner sets btnExit to "&Cancel", and this branch does not change it.
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same narrow layout and single-record load as the dated overload, but it reads the form's _ar
    ''' instead of running a query.
    ''' </summary>
    Private Sub fill_Listview2()
        Dim counter As Integer = 0
        lvResults.Items.Clear()
        Try
            ' When the form's _ar is Nothing, the list stays empty and the count label keeps its
            ' previous text.
            If _ar Is Nothing Then Exit Sub
            For Each oc As OceanMaster In _ar
                Dim lvi As New ListViewItem(oc.billoflading.ToString())
                With lvi.SubItems
                    .Add(oc.voyage.ToString)
                    .Add(oc.portofloading.name)
                    .Add(oc.eta)
                    .Add(oc.bookingnumber)
                    .Add(oc.noofunits)
                    .Add(oc.sailingdate.ToString())
                    .Add(oc.grossweight)
                    .Add(oc.volume.ToString())
                    .Add(oc.containernumber.ToString())
                    .Add(oc.shippingline.name.ToString())
                    .Add(oc.loadingterminal.name)
                    .Add(oc.portofdischarge.name)
                    .Add(oc.mastervessel.name.ToString())
                    .Add(oc.forwardingagent.name.ToString())
                    .Add(oc.destinationagent.name.ToString())
                    .Add(oc.destshipsagent.name.ToString())
                    .Add(oc.direction.ToString())
                    .Add(oc.oceanmasterid.ToString())
                    .Add(oc.mycontainertype.containertypename + " " + oc.mycontainertype.containertype)
                    .Add(oc.sealnumber)
                    .Add(oc.CEPSRotation)
                    .Add(oc.dischargeterminal.name)
                    .Add(oc.dischargeterminal.terminalCode)
                    .Add(oc.portoftransit.name)
                    .Add(oc.portoftransit.code)
                    .Add(oc.portofdischarge.code)
                    .Add(oc.rotationDate)
                    .Add(oc.stamp)
                End With
                lvi.Tag = oc
                Me.Tag = oc
                lvResults.Items.Add(lvi)
                counter += 1
            Next

            If counter = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counter & " Records Found"
            End If
            Worker.Start()
            ' Only one row auto-loads. Several rows, like none, fall through to the reset branch.
            If lvResults.Items.Count = 1 Then
                Dim lvi As ListViewItem = lvResults.Items.Item(0)
                txtBillLading.Text = lvi.Text
                txtVoyage.Text = lvi.SubItems(1).Text
                cboPortOfLoading.Text = lvi.SubItems(2).Text
                dtpETA.Value = CDate(lvi.SubItems(3).Text)
                txtBookNo.Text = lvi.SubItems(4).Text
                nudNoOfUnits.Text = lvi.SubItems(5).Text
                dtpSailingDate.Value = CDate(lvi.SubItems(6).Text)
                txtGrossWeight.Text = lvi.SubItems(7).Text
                txtVolume.Text = lvi.SubItems(8).Text
                txtContainerNo.Text = lvi.SubItems(9).Text
                cboShippingLine.Text = lvi.SubItems(10).Text
                cboLoadTerminal.Text = lvi.SubItems(11).Text
                cboPortOfDischarge.Text = lvi.SubItems(12).Text
                cboVessel.Text = lvi.SubItems(13).Text
                cboLoadingForwarder.Text = lvi.SubItems(14).Text
                cboDestForwarder.Text = lvi.SubItems(15).Text
                cboDestShipsAgent.Text = lvi.SubItems(16).Text
                shipDirection = lvi.SubItems(17).Text
                ' omid is taken from sub-item 18. In this layout, as in the other, that is
                ' oceanmasterid.
                omid = CInt(lvi.SubItems(18).Text)
                cboContainerType.Text = lvi.SubItems(19).Text
                txtSealNumber.Text = lvi.SubItems(20).Text
                txtCepsRotation.Text = lvi.SubItems(21).Text
                cboDischargeTerminal.Text = lvi.SubItems(22).Text
                txtDischargeTerminalCode.Text = lvi.SubItems(23).Text
                cboPortofTransit.Text = lvi.SubItems(24).Text
                txtTransitPortCode.Text = lvi.SubItems(25).Text
                txtDischargePortCode.Text = lvi.SubItems(26).Text
                dtpRotationDate.Value = CDate(lvi.SubItems(27).Text)
                dtpDateReceived1.Value = CDate(lvi.SubItems(28).Text)
                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Parameterless overload with the same body and narrow layout as fill_Listview2, working on
    ''' the form's _ar.
    ''' </summary>
    Private Sub fill_Listview3()
        Dim counter As Integer = 0

        lvResults.Items.Clear()
        Try
            If _ar Is Nothing Then Exit Sub
            For Each oc As OceanMaster In _ar
                Dim lvi As New ListViewItem(oc.billoflading.ToString())
                With lvi.SubItems
                    .Add(oc.voyage.ToString)
                    .Add(oc.portofloading.name)
                    .Add(oc.eta)
                    .Add(oc.bookingnumber)
                    .Add(oc.noofunits)
                    .Add(oc.sailingdate.ToString())
                    .Add(oc.grossweight)
                    .Add(oc.volume.ToString())
                    .Add(oc.containernumber.ToString())
                    .Add(oc.shippingline.name.ToString())
                    .Add(oc.loadingterminal.name)
                    .Add(oc.portofdischarge.name)
                    .Add(oc.mastervessel.name.ToString())
                    .Add(oc.forwardingagent.name.ToString())
                    .Add(oc.destinationagent.name.ToString())
                    .Add(oc.destshipsagent.name.ToString())
                    .Add(oc.direction.ToString())
                    .Add(oc.oceanmasterid.ToString())
                    .Add(oc.mycontainertype.containertypename + " " + oc.mycontainertype.containertype)
                    .Add(oc.sealnumber)
                    .Add(oc.CEPSRotation)
                    .Add(oc.dischargeterminal.name)
                    .Add(oc.dischargeterminal.terminalCode)
                    .Add(oc.portoftransit.name)
                    .Add(oc.portoftransit.code)
                    .Add(oc.portofdischarge.code)
                    .Add(oc.rotationDate)
                    .Add(oc.stamp)
                End With
                lvi.Tag = oc
                Me.Tag = oc
                lvResults.Items.Add(lvi)
                counter += 1
            Next

            If counter = 1 Then
                lblResults.Text = 1 & " Record Found"

            Else
                lblResults.Text = counter & " Records Found"

            End If
            ' Started even when _ar held no records, as in the other fillers.
            Worker.Start()
            If lvResults.Items.Count = 1 Then
                Dim lvi As ListViewItem = lvResults.Items.Item(0)
                txtBillLading.Text = lvi.Text
                txtVoyage.Text = lvi.SubItems(1).Text
                cboPortOfLoading.Text = lvi.SubItems(2).Text
                dtpETA.Value = CDate(lvi.SubItems(3).Text)
                txtBookNo.Text = lvi.SubItems(4).Text
                nudNoOfUnits.Text = lvi.SubItems(5).Text
                dtpSailingDate.Value = CDate(lvi.SubItems(6).Text)
                txtGrossWeight.Text = lvi.SubItems(7).Text
                txtVolume.Text = lvi.SubItems(8).Text
                txtContainerNo.Text = lvi.SubItems(9).Text
                cboShippingLine.Text = lvi.SubItems(10).Text
                cboLoadTerminal.Text = lvi.SubItems(11).Text
                cboPortOfDischarge.Text = lvi.SubItems(12).Text
                cboVessel.Text = lvi.SubItems(13).Text
                cboLoadingForwarder.Text = lvi.SubItems(14).Text
                cboDestForwarder.Text = lvi.SubItems(15).Text
                cboDestShipsAgent.Text = lvi.SubItems(16).Text
                shipDirection = lvi.SubItems(17).Text
                omid = CInt(lvi.SubItems(18).Text)
                cboContainerType.Text = lvi.SubItems(19).Text
                txtSealNumber.Text = lvi.SubItems(20).Text
                txtCepsRotation.Text = lvi.SubItems(21).Text
                cboDischargeTerminal.Text = lvi.SubItems(22).Text
                txtDischargeTerminalCode.Text = lvi.SubItems(23).Text
                cboPortofTransit.Text = lvi.SubItems(24).Text
                txtTransitPortCode.Text = lvi.SubItems(25).Text
                txtDischargePortCode.Text = lvi.SubItems(26).Text
                dtpRotationDate.Value = CDate(lvi.SubItems(27).Text)
                dtpDateReceived1.Value = CDate(lvi.SubItems(28).Text)

                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                ' Resetting leaves btnExit as "&Cancel", because this branch does not reassign it
                ' after cleaner.
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to an empty add state. It clears the text inputs, counts and flags, reloads
    ''' the combos, sets today as the date received, zeroes omid and the lookup ids, and sets the
    ''' button captions.
    ''' </summary>
    Private Sub cleaner()

        txtBillLading.Text = ""
        txtBookNo.Text = ""
        ' Assigned through Text, so the integer 0 is converted to the string "0" before the
        ' control reads it.
        nudNoOfUnits.Text = 0
        nudCars.Value = 0
        dtpETA.Text = ""
        omid = 0
        txtGrossWeight.Text = ""
        txtVolume.Text = ""
        txtContainerNo.Text = ""
        txtSealNumber.Text = ""
        txtVoyage.Text = ""
        txtCepsRotation.Text = ""
        txtBoxFileNo.Text = ""
        chkbxAirFreight.Checked = False
        ' Consolidation is the job type selected after every reset.
        rbConsoClearing.Checked = True
        txtDischargePortCode.Text = ""
        txtDischargeTerminalCode.Text = ""
        txtTransitPortCode.Text = ""
        ' The combos are reloaded before their text is checked below, so the checks see the text
        ' as it stands after loadcombos.
        loadcombos()
        dtpDateReceived1.Value = Now.Date
        ' _shipLineID is zeroed only when the shipping line combo is empty at this point. _portID
        ' and _shipperID are zeroed in every case.
        If cboShippingLine.Text = "" Then _shipLineID = 0
        _portID = 0
        _shipperID = 0
        ' The vessel check runs before cboVessel is blanked two lines down. So _vesID is zeroed
        ' only if the combo was already empty after loadcombos, and otherwise it keeps its value
        ' while the combo shows nothing.
        If cboVessel.Text = "" Then _vesID = 0
        chkbxEstimate.Checked = False
        cboPortOfLoading.Text = ""
        cboVessel.Text = ""
        nud20FT.Value = 0
        nud40FT.Value = 0
        ' fill_Listview resets btnExit to "E&xit" after calling this, so the caption left here
        ' only holds for the other callers.
        btnExit.Text = "&Cancel"
        btnAdd.Text = "&Add"

    End Sub
End Class
