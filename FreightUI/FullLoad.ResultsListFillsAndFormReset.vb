' Fills the lvResults list from the OceanMaster records in _ar, with one row of 30 columns per
' record, and the edit fields and buttons then follow how many rows resulted. One row loads the
' edit fields from that row's column text and switches btnAdd to Edit; zero or several rows reset
' the form through cleaner and switch btnAdd to Add. The three fill routines build the same
' columns and differ only in when fill_HouseListview and fillPackage run and whether omid is set.
' cleaner resets the input fields and reloads the lists. clear blanks the StiComboBox controls
' placed directly on pnlMain.
Imports LansaVex

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lvResults from _ar with one row per OceanMaster, then loads the edit fields if
    ''' exactly one row results. If _ar is Nothing or holds anything but OceanMaster, the loop
    ''' throws into the Catch, which shows the error unless _ar is Nothing (the search has then
    ''' shown it already), and the count label is not updated.
    ''' </summary>
    Private Sub fill_Listview2() ' active
        ' Counts the rows added and is used only for the result label, so it matches
        ' lvResults.Items.Count once the loop finishes.
        Dim i As Integer = 0
        Dim cd = New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        ' Cleared before the Try, so a failed rebuild leaves an empty or partial list and never
        ' the previous results.
        lvResults.Items.Clear()

        ' Any exception here ends the method with an error message, such as a null nested object or a column
        ' text that will not convert to a date or number. Rows and fields set before it stay as
        ' they are.
        Try
            ' For Each casts each element to OceanMaster, so one element of another type throws at
            ' that point.
            For Each pp As OceanMaster In _ar
                Dim thirdItem As New ListViewItem(pp.billoflading.ToString) ' bill of loading
                ' Column order here fixes the indexes read back below: the item text is column 0
                ' (bill of lading) and each Add takes the next index, so voyage is 1, direction
                ' 17, oceanmasterid 18, rotationDate 27, stamp 28 and JobNumber 29.
                With thirdItem.SubItems
                    .Add(pp.voyage.ToString)
                    .Add(pp.portofloading.name)
                    ' Add takes a string, so eta is stored as text; the single-row branch below
                    ' parses this same text back into dtpETA.
                    .Add(pp.eta)
                    .Add(pp.bookingnumber)
                    .Add(pp.noofunits)
                    .Add(pp.sailingdate.ToString)
                    .Add(pp.grossweight)
                    .Add(pp.volume.ToString)
                    .Add(pp.containernumber.ToString)
                    .Add(pp.shippingline.name.ToString)
                    .Add(pp.loadingterminal.name)
                    .Add(pp.portofdischarge.name)
                    .Add(pp.mastervessel.name.ToString)
                    .Add(pp.forwardingagent.name.ToString)
                    .Add(pp.destinationagent.name.ToString)
                    .Add(pp.destshipsagent.name.ToString)
                    .Add(pp.direction.ToString)
                    .Add(pp.oceanmasterid.ToString)
                    ' Column 19 joins two fields with one space, so a name "X" and a type "Y" give
                    ' "X Y", and that joined text goes back into cboContainerType.
                    .Add(pp.mycontainertype.containertypename & " " & pp.mycontainertype.containertype)
                    .Add(pp.sealnumber)
                    .Add(pp.CEPSRotation)
                    .Add(pp.dischargeterminal.name)
                    .Add(pp.dischargeterminal.terminalCode)
                    .Add(pp.portoftransit.name)
                    .Add(pp.portoftransit.code)
                    .Add(pp.portofdischarge.code)
                    .Add(pp.rotationDate)
                    .Add(pp.stamp)


                    .Add(pp.JobNumber)

                End With

                ' Each row keeps its own record in its Tag, while Me.Tag is overwritten on every
                ' pass and ends up holding the last record added.
                thirdItem.Tag = pp ' bill of lading is my tag
                Me.Tag = pp
                lvResults.Items.Add(thirdItem)
                i += 1
            Next

            ' For example, one row gives "1 Record Found", while zero or three rows give "0
            ' Records Found" and "3 Records Found".
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If

            ' Started on every pass that gets past the loop, including an empty result, and before
            ' any edit field is loaded.
            Worker.Start()

            ' Only an exact single match puts the form in edit mode; zero or several matches clear
            ' the fields and leave it in add mode.
            If lvResults.Items.Count = 1 Then

                Dim aux As ListViewItem = lvResults.Items(0)

                txtBillLading.Text = aux.Text   ' bill of loading
                txtVoyage.Text = aux.SubItems(1).Text
                cboPortOfLoading.Text = aux.SubItems(2).Text
                ' The column text is converted back to a Date implicitly, so it must parse under
                ' the current culture. A failure lands in the Catch and leaves the remaining
                ' fields unset.
                dtpETA.Value = aux.SubItems(3).Text
                txtBookNo.Text = aux.SubItems(4).Text
                nudNoOfUnits.Text = aux.SubItems(5).Text
                ' CDate parses the sailing-date text under the current culture, just as ToString
                ' produced it when the row was built.
                dtpSailingDate.Value = CDate(aux.SubItems(6).Text)
                txtGrossWeight.Text = aux.SubItems(7).Text
                txtVolume.Text = aux.SubItems(8).Text
                txtContainerNo.Text = aux.SubItems(9).Text
                cboShippingLine.Text = aux.SubItems(10).Text
                cboLoadTerminal.Text = aux.SubItems(11).Text
                cboPortOfDischarge.Text = aux.SubItems(12).Text
                cboVessel.Text = aux.SubItems(13).Text
                cboLoadingForwarder.Text = aux.SubItems(14).Text
                cboDestForwarder.Text = aux.SubItems(15).Text
                cboDestShipsAgent.Text = aux.SubItems(16).Text

                ' An exact, case-sensitive match on the direction text; any other value, "import"
                ' included, unchecks the box.
                If aux.SubItems(17).Text = "Import" Then
                    Me.chkbxImport.Checked = True
                Else
                    Me.chkbxImport.Checked = False
                End If

                ' Index 29 is the last column, JobNumber.
                lblJobNumber.Text = aux.SubItems(29).Text

                lblId.Text = aux.SubItems(18).Text    ' oceanmasterid
                cboContainerType.Text = aux.SubItems(19).Text
                txtSealNumber.Text = aux.SubItems(20).Text
                txtCepsRotation.Text = aux.SubItems(21).Text
                ' Index 27 holds rotationDate, converted back to a Date implicitly, with the same
                ' culture rule as the ETA.
                dtpRotationDate.Value = aux.SubItems(27).Text
                cboDischargeTerminal.Text = aux.SubItems(22).Text
                txtDischargeTerminalCode.Text = aux.SubItems(23).Text
                cboTransitPort.Text = aux.SubItems(24).Text
                txtTransitPortCode.Text = aux.SubItems(25).Text
                txtDischargePortCode.Text = aux.SubItems(26).Text
                ' omid takes the same column-18 text as lblId; of the three fill routines, only
                ' this one sets it.
                omid = aux.SubItems(18).Text ' ocean master id

                ' Index 28 is the stamp column.
                dtpDateReceived1.Value = aux.SubItems(28).Text

                ' These run only in the single-row case, after omid and every edit field are set.
                fill_HouseListview()
                fillPackage(ohid)

                aux = Nothing
                Me.btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                ' The ampersand makes E the Alt-key mnemonic; the Else branch sets A the same way.
                btnAdd.Text = "&Edit"
            Else
                ' With no single master selected, the fields are reset and adding a house is
                ' turned off.
                cleaner()
                Me.btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            If _ar IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the same rows and handles one or many results as fill_Listview2, but calls
    ''' fill_HouseListview and fillPackage inside the row loop and never sets omid.
    ''' </summary>
    Private Sub fill_Listview3() '5.1 locked
        Dim i As Integer = 0
        Dim cd = New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        lvResults.Items.Clear()

        Try
            For Each pp As OceanMaster In _ar
                Dim thirdItem As New ListViewItem(pp.billoflading.ToString) ' bill of loading
                With thirdItem.SubItems
                    .Add(pp.voyage.ToString)
                    .Add(pp.portofloading.name)
                    .Add(pp.eta)
                    .Add(pp.bookingnumber)
                    .Add(pp.noofunits)
                    .Add(pp.sailingdate.ToString)
                    .Add(pp.grossweight)
                    .Add(pp.volume.ToString)
                    .Add(pp.containernumber.ToString)
                    .Add(pp.shippingline.name.ToString)
                    .Add(pp.loadingterminal.name)
                    .Add(pp.portofdischarge.name)
                    .Add(pp.mastervessel.name.ToString)
                    .Add(pp.forwardingagent.name.ToString)
                    .Add(pp.destinationagent.name.ToString)
                    .Add(pp.destshipsagent.name.ToString)
                    .Add(pp.direction.ToString)
                    .Add(pp.oceanmasterid.ToString)
                    .Add(pp.mycontainertype.containertypename & " " & pp.mycontainertype.containertype)
                    .Add(pp.sealnumber)
                    .Add(pp.CEPSRotation)
                    .Add(pp.dischargeterminal.name)
                    .Add(pp.dischargeterminal.terminalCode)
                    .Add(pp.portoftransit.name)
                    .Add(pp.portoftransit.code)
                    .Add(pp.portofdischarge.code)
                    .Add(pp.rotationDate)
                    .Add(pp.stamp)

                    .Add(pp.JobNumber)

                    ' Runs once for each record, before its row is added and before any edit field
                    ' is loaded, and not at all when _ar is empty.
                    fill_HouseListview()
                    fillPackage(ohid)

                End With

                thirdItem.Tag = pp ' bill of lading is my tag
                Me.Tag = pp
                lvResults.Items.Add(thirdItem)
                i += 1
            Next

            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If

            Worker.Start()

            If lvResults.Items.Count = 1 Then

                Dim aux As ListViewItem = lvResults.Items(0)

                ' Unlike fill_Listview2, this branch does not set omid and does not reload the
                ' house list or packages after filling the fields.
                txtBillLading.Text = aux.Text   ' bill of loading
                txtVoyage.Text = aux.SubItems(1).Text
                cboPortOfLoading.Text = aux.SubItems(2).Text
                dtpETA.Value = aux.SubItems(3).Text
                txtBookNo.Text = aux.SubItems(4).Text
                nudNoOfUnits.Text = aux.SubItems(5).Text
                dtpSailingDate.Value = CDate(aux.SubItems(6).Text)
                txtGrossWeight.Text = aux.SubItems(7).Text
                txtVolume.Text = aux.SubItems(8).Text
                txtContainerNo.Text = aux.SubItems(9).Text
                cboShippingLine.Text = aux.SubItems(10).Text
                cboLoadTerminal.Text = aux.SubItems(11).Text
                cboPortOfDischarge.Text = aux.SubItems(12).Text
                cboVessel.Text = aux.SubItems(13).Text
                cboLoadingForwarder.Text = aux.SubItems(14).Text
                cboDestForwarder.Text = aux.SubItems(15).Text
                cboDestShipsAgent.Text = aux.SubItems(16).Text

                If aux.SubItems(17).Text = "Import" Then
                    Me.chkbxImport.Checked = True
                Else
                    Me.chkbxImport.Checked = False
                End If


                lblJobNumber.Text = aux.SubItems(29).Text

                lblId.Text = aux.SubItems(18).Text    ' oceanmasterid
                cboContainerType.Text = aux.SubItems(19).Text
                txtSealNumber.Text = aux.SubItems(20).Text
                txtCepsRotation.Text = aux.SubItems(21).Text
                dtpRotationDate.Value = aux.SubItems(27).Text
                cboDischargeTerminal.Text = aux.SubItems(22).Text
                txtDischargeTerminalCode.Text = aux.SubItems(23).Text
                cboTransitPort.Text = aux.SubItems(24).Text
                txtTransitPortCode.Text = aux.SubItems(25).Text
                txtDischargePortCode.Text = aux.SubItems(26).Text

                dtpDateReceived1.Value = aux.SubItems(28).Text

                aux = Nothing
                Me.btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                Me.btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            If _ar IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Does the same as fill_Listview3, step for step.
    ''' </summary>
    Private Sub fill_Listview4()
        Dim i As Integer = 0
        Dim cd = New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        lvResults.Items.Clear()

        Try
            For Each pp As OceanMaster In _ar
                Dim thirdItem As New ListViewItem(pp.billoflading.ToString) ' bill of loading
                With thirdItem.SubItems
                    .Add(pp.voyage.ToString)
                    .Add(pp.portofloading.name)
                    .Add(pp.eta)
                    .Add(pp.bookingnumber)
                    .Add(pp.noofunits)
                    .Add(pp.sailingdate.ToString)
                    .Add(pp.grossweight)
                    .Add(pp.volume.ToString)
                    .Add(pp.containernumber.ToString)
                    .Add(pp.shippingline.name.ToString)
                    .Add(pp.loadingterminal.name)
                    .Add(pp.portofdischarge.name)
                    .Add(pp.mastervessel.name.ToString)
                    .Add(pp.forwardingagent.name.ToString)
                    .Add(pp.destinationagent.name.ToString)
                    .Add(pp.destshipsagent.name.ToString)
                    .Add(pp.direction.ToString)
                    .Add(pp.oceanmasterid.ToString)
                    .Add(pp.mycontainertype.containertypename & " " & pp.mycontainertype.containertype)
                    .Add(pp.sealnumber)
                    .Add(pp.CEPSRotation)
                    .Add(pp.dischargeterminal.name)
                    .Add(pp.dischargeterminal.terminalCode)
                    .Add(pp.portoftransit.name)
                    .Add(pp.portoftransit.code)
                    .Add(pp.portofdischarge.code)
                    .Add(pp.rotationDate)
                    .Add(pp.stamp)

                    .Add(pp.JobNumber)

                    ' As in fill_Listview3, this runs once per record, ahead of the row being
                    ' added.
                    fill_HouseListview()
                    fillPackage(ohid)

                End With

                thirdItem.Tag = pp ' bill of lading is my tag
                Me.Tag = pp
                lvResults.Items.Add(thirdItem)
                i += 1
            Next

            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If

            Worker.Start()

            If lvResults.Items.Count = 1 Then

                Dim aux As ListViewItem = lvResults.Items(0)

                txtBillLading.Text = aux.Text   ' bill of loading
                txtVoyage.Text = aux.SubItems(1).Text
                cboPortOfLoading.Text = aux.SubItems(2).Text
                dtpETA.Value = aux.SubItems(3).Text
                txtBookNo.Text = aux.SubItems(4).Text
                nudNoOfUnits.Text = aux.SubItems(5).Text
                dtpSailingDate.Value = CDate(aux.SubItems(6).Text)
                txtGrossWeight.Text = aux.SubItems(7).Text
                txtVolume.Text = aux.SubItems(8).Text
                txtContainerNo.Text = aux.SubItems(9).Text
                cboShippingLine.Text = aux.SubItems(10).Text
                cboLoadTerminal.Text = aux.SubItems(11).Text
                cboPortOfDischarge.Text = aux.SubItems(12).Text
                cboVessel.Text = aux.SubItems(13).Text
                cboLoadingForwarder.Text = aux.SubItems(14).Text
                cboDestForwarder.Text = aux.SubItems(15).Text
                cboDestShipsAgent.Text = aux.SubItems(16).Text

                If aux.SubItems(17).Text = "Import" Then
                    Me.chkbxImport.Checked = True
                Else
                    Me.chkbxImport.Checked = False
                End If


                lblJobNumber.Text = aux.SubItems(29).Text

                lblId.Text = aux.SubItems(18).Text    ' oceanmasterid
                cboContainerType.Text = aux.SubItems(19).Text
                txtSealNumber.Text = aux.SubItems(20).Text
                txtCepsRotation.Text = aux.SubItems(21).Text
                dtpRotationDate.Value = aux.SubItems(27).Text
                cboDischargeTerminal.Text = aux.SubItems(22).Text
                txtDischargeTerminalCode.Text = aux.SubItems(23).Text
                cboTransitPort.Text = aux.SubItems(24).Text
                txtTransitPortCode.Text = aux.SubItems(25).Text
                txtDischargePortCode.Text = aux.SubItems(26).Text

                dtpDateReceived1.Value = aux.SubItems(28).Text

                aux = Nothing
                Me.btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                Me.btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            If _ar IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Resets the edit fields to defaults for a new entry, then reloads the department list and the
    ''' other combos; it leaves most combo box texts as they are.
    ''' </summary>
    Private Sub cleaner()

        txtBillLading.Text = "" ' cleaner not clear
        txtBookNo.Text = ""
        ' The numbers are converted to text implicitly, so the control text becomes "0".
        nudNoOfUnits.Text = 0
        nud20FT.Value = 0
        nud40FT.Value = 0
        nudCars.Value = 0
        dtpETA.Text = ""

        lblId.Text = 0
        ' Gross weight and volume reset to 1, not blank.
        txtGrossWeight.Text = 1
        txtVolume.Text = 1

        txtContainerNo.Text = ""
        txtSealNumber.Text = ""
        txtVoyage.Text = "" ' cleaner not clear
        txtCepsRotation.Text = "" ' cleaner not clear

        ' DeptID is zeroed before cboDept is reloaded.
        DeptID = 0
        cb.loaddeptsList(Me.cboDept)
        txtTransitPortCode.Text = "" ' cleaner not clear
        txtDescription.Text = ""
        nudNoOfPkgs.Value = 1
        txtDescription.Text = ""
        ' A new entry starts with this default job description.
        txtJobDescription.Text = "CLEARING"
        txtNotes.Text = ""
        ' Both job number labels show "." until a record is loaded.
        lblJobNumber.Text = "."
        lblBLJobNumber.Text = "."
        txtBoxFileNo.Text = ""
        txtDeclarationNo.Text = "" ' cleaner not clear
        cboJobAttribute.Text = ""

        ' Runs last, after every field above has been reset.
        loadcombos()

    End Sub
    ''' <summary>
    ''' Blanks the Text of each StiComboBox on pnlMain and touches no other control.
    ''' </summary>
    Private Sub clear()
        Dim ctrl As Control
        Dim txt As New TextBox
        ' This instance is created only to get its type; GetType Is needs an exact match, so a
        ' subclass of StiComboBox is skipped.
        Dim combo As New Stimulsoft.Controls.StiComboBox
        ' Looks only at the direct children of pnlMain, so combos inside a nested container are
        ' not reached.
        For Each ctrl In pnlMain.Controls
            If ctrl.GetType Is combo.GetType Then
                ctrl.Text = ""
            End If
        Next
    End Sub
End Class
