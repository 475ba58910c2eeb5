' Fills the FullLoad form's results list view with ocean master records found in one of three
' ways: by search text (fill_Listview(value)), from the already loaded _ar list (fill_Listview()),
' or by an ETA or sailing-date range (fill_Listview3). Each method clears the list and adds one
' row per OceanMaster, with its fields as sub-items in a fixed order. It tags the row with its
' record, updates the count label and starts Worker. When exactly one row results, its sub-item
' texts are copied back into the edit controls by index, omid is set, house and package data are
' loaded and the main button reads Edit; otherwise cleaner() runs and the button reads Add.
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches ocean masters by text in the current direction and lists them; a single match is
    ''' also loaded into the edit fields.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Dim ctr As Integer = 0

        Dim arr As ArrayList

        ' This instance is only used to call searchoceanmaster; none of its constructor values are
        ' read back later in this method.
        Dim oceanmaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing,
                                   "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "",
                                   "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        ' The list is cleared before the search runs, so a search that throws leaves the list
        ' empty or partly filled.
        lvResults.Items.Clear()

        ' An empty search text is never passed on: it becomes a single space before the search
        ' call.
        If value = "" Then value = " "

        ' Any exception ends the method with a message. Rows already added stay, and the count label and
        ' form keep whatever they held at that point.
        Try
            ' Sub-item 0 is the item text, the bill of lading, so the first .Add below becomes
            ' index 1. The indexes read back in the single-result branch depend on this exact
            ' order.
            arr = oceanmaster.searchoceanmaster(value, direction)
            For Each master As OceanMaster In arr
                Dim lstitem As New ListViewItem(master.billoflading.ToString)

                With lstitem.SubItems
                    .Add(master.voyage.ToString)
                    .Add(master.portofloading.name)
                    .Add(master.eta)
                    .Add(master.bookingnumber)
                    .Add(master.noofunits)
                    .Add(master.sailingdate.ToString)
                    .Add(master.grossweight)
                    .Add(master.volume.ToString)
                    .Add(master.containernumber.ToString)
                    .Add(master.shippingline.name.ToString)
                    .Add(master.loadingterminal.name)
                    .Add(master.portofdischarge.name)
                    .Add(master.mastervessel.name.ToString)
                    .Add(master.forwardingagent.name.ToString)
                    .Add(master.destinationagent.name.ToString)
                    .Add(master.destshipsagent.name.ToString)
                    .Add(master.direction.ToString)
                    .Add(master.oceanmasterid.ToString)
                    ' Container type is shown as name and type joined by one space, so name "Dry"
                    ' and type "20" give "Dry 20". The same combined text is later written to
                    ' cboContainerType.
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
                    .Add(master.JobNumber)
                End With
                ' Each row keeps its own OceanMaster in Tag. The form's Tag is overwritten on
                ' every pass, so after the loop it holds the last record listed, or keeps its old
                ' value if nothing was found.
                lstitem.Tag = master
                Me.Tag = master

                lvResults.Items.Add(lstitem)
                ctr = ctr + 1
            Next

            ' This only picks singular or plural wording: 1 gives "1 Record Found", and 0 or 3
            ' give "0 Records Found" or "3 Records Found".
            If ctr = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = ctr & " Records Found"
            End If
            ' Worker starts after the label update and before the single-row check, so it starts
            ' whether zero, one or many rows were found.
            Worker.Start()

            ' Only an unambiguous single match is copied into the edit controls. Each index below
            ' refers to the .Add order above, e.g. 17 is direction, 18 is oceanmasterid and 29 is
            ' JobNumber.
            If lvResults.Items.Count = 1 Then
                Dim lstitem As ListViewItem = lvResults.Items(0)

                txtBillLading.Text = lstitem.Text
                txtVoyage.Text = lstitem.SubItems.Item(1).Text
                cboPortOfLoading.Text = lstitem.SubItems.Item(2).Text
                ' Assigning text to a DateTimePicker Value converts it to Date implicitly. Text
                ' that cannot be parsed, or a date outside MinDate to MaxDate, throws and ends the
                ' method through the catch.
                dtpETA.Value = lstitem.SubItems.Item(3).Text
                txtBookNo.Text = lstitem.SubItems.Item(4).Text
                nudNoOfUnits.Text = lstitem.SubItems.Item(5).Text
                dtpSailingDate.Value = CDate(lstitem.SubItems.Item(6).Text)
                txtGrossWeight.Text = lstitem.SubItems.Item(7).Text
                txtVolume.Text = lstitem.SubItems.Item(8).Text
                txtContainerNo.Text = lstitem.SubItems.Item(9).Text
                cboShippingLine.Text = lstitem.SubItems.Item(10).Text
                cboLoadTerminal.Text = lstitem.SubItems.Item(11).Text
                cboPortOfDischarge.Text = lstitem.SubItems.Item(12).Text
                cboVessel.Text = lstitem.SubItems.Item(13).Text
                cboLoadingForwarder.Text = lstitem.SubItems.Item(14).Text
                cboDestForwarder.Text = lstitem.SubItems.Item(15).Text
                cboDestShipsAgent.Text = lstitem.SubItems.Item(16).Text
                ' The import box is ticked only when the direction text reads Import; every other
                ' direction value clears it.
                If lstitem.SubItems.Item(17).Text = "Import" Then
                    chkbxImport.Checked = True
                Else
                    chkbxImport.Checked = False
                End If
                lblJobNumber.Text = lstitem.SubItems.Item(29).Text

                lblId.Text = lstitem.SubItems.Item(18).Text
                ' omid takes the record id from the same sub-item as lblId, so the label and the
                ' variable always refer to the same record.
                omid = lstitem.SubItems.Item(18).Text

                cboContainerType.Text = lstitem.SubItems.Item(19).Text
                txtSealNumber.Text = lstitem.SubItems.Item(20).Text
                txtCepsRotation.Text = lstitem.SubItems.Item(21).Text
                cboDischargeTerminal.Text = lstitem.SubItems.Item(22).Text
                txtDischargeTerminalCode.Text = lstitem.SubItems.Item(23).Text
                cboTransitPort.Text = lstitem.SubItems.Item(24).Text
                txtTransitPortCode.Text = lstitem.SubItems.Item(25).Text
                txtDischargePortCode.Text = lstitem.SubItems.Item(26).Text
                dtpRotationDate.Value = lstitem.SubItems.Item(27).Text
                ' Sub-item 28 holds the record's stamp, which is shown as the received date.
                dtpDateReceived1.Value = lstitem.SubItems.Item(28).Text

                ' House adding is enabled only while one master is loaded, and the main button
                ' switches to edit that record.
                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
                ' These loads run only after all master fields and omid have been set from the
                ' single row.
                fill_HouseListview()
                fillPackage(ohid)
            Else
                ' With zero or several results no record is loaded. The form is reset, house
                ' adding is disabled and the main button returns to Add mode.
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            ' The message appears only when the search returned a list. If searchoceanmaster
            ' itself throws, arr stays Nothing and the method ends without a message.
            If arr IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the records already held in _ar with a wider column set. Here JobType is inserted at
    ''' index 1 and voyage moves to index 34, so its read-back indexes differ from the other two
    ''' methods.
    ''' </summary>
    Private Sub fill_Listview()
        Dim ctr As Integer = 0

        lvResults.Items.Clear()
        Try
            ' If _ar is Nothing, For Each throws. The catch then shows no message, because its
            ' check on _ar fails too.
            For Each master As OceanMaster In _ar
                Dim lstitem As New ListViewItem(master.billoflading.ToString)

                With lstitem.SubItems
                    .Add(master.JobType)
                    .Add(master.portofloading.name)
                    .Add(master.eta)
                    .Add(master.bookingnumber)
                    .Add(master.noofunits)
                    .Add(master.sailingdate.ToString)
                    .Add(master.grossweight)
                    .Add(master.volume.ToString)
                    .Add(master.containernumber.ToString)
                    .Add(master.shippingline.name.ToString)
                    .Add(master.loadingterminal.name)
                    .Add(master.portofdischarge.name)
                    .Add(master.mastervessel.name.ToString)
                    .Add(master.forwardingagent.name.ToString)
                    .Add(master.destinationagent.name.ToString)
                    .Add(master.destshipsagent.name.ToString)
                    .Add(master.direction.ToString)
                    .Add(master.oceanmasterid.ToString)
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
                    .Add(master.JobNumber)
                    ' Columns from here on (30 to 39) exist only in this method's rows and are
                    ' read back by those indexes below.
                    .Add(master.BoxFileNo)
                    .Add(master.DeclarationNumber)
                    .Add(master.ContainerMix)
                    .Add(master.CARLCL)
                    .Add(master.voyage.ToString)
                    .Add(master.T20FT)
                    .Add(master.F40FT)
                    .Add(master.Dept.name)
                    .Add(master.EstimateBL)
                    .Add(master.FreeDemurrageDays)
                End With
                lstitem.Tag = master
                Me.Tag = master

                lvResults.Items.Add(lstitem)
                ctr = ctr + 1
            Next


            If ctr = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = ctr & " Records Found"
            End If
            Worker.Start()

            If lvResults.Items.Count = 1 Then
                Dim lstitem As ListViewItem = lvResults.Items(0)

                ' The three job-type texts FULL LOAD, FULL CONTAINER and FREE HAND SHIPMENT all
                ' show as FULL CONTAINER in the combo; any other job type is copied unchanged.
                If lstitem.SubItems.Item(1).Text = "FULL LOAD" Or lstitem.SubItems.Item(1).Text = "FULL CONTAINER" Or lstitem.SubItems.Item(1).Text = "FREE HAND SHIPMENT" Then
                    cboJobType.Text = "FULL CONTAINER"
                Else
                    cboJobType.Text = lstitem.SubItems.Item(1).Text
                End If

                txtBillLading.Text = lstitem.Text
                ' Voyage is read from index 34 because index 1 holds JobType in this layout.
                txtVoyage.Text = lstitem.SubItems.Item(34).Text
                cboPortOfLoading.Text = lstitem.SubItems.Item(2).Text
                dtpETA.Value = lstitem.SubItems.Item(3).Text
                txtBookNo.Text = lstitem.SubItems.Item(4).Text
                nudNoOfUnits.Text = lstitem.SubItems.Item(5).Text
                dtpSailingDate.Value = CDate(lstitem.SubItems.Item(6).Text)
                txtGrossWeight.Text = lstitem.SubItems.Item(7).Text
                txtVolume.Text = lstitem.SubItems.Item(8).Text
                txtContainerNo.Text = lstitem.SubItems.Item(9).Text
                cboShippingLine.Text = lstitem.SubItems.Item(10).Text
                cboLoadTerminal.Text = lstitem.SubItems.Item(11).Text
                cboPortOfDischarge.Text = lstitem.SubItems.Item(12).Text
                cboVessel.Text = lstitem.SubItems.Item(13).Text
                cboLoadingForwarder.Text = lstitem.SubItems.Item(14).Text
                cboDestForwarder.Text = lstitem.SubItems.Item(15).Text
                cboDestShipsAgent.Text = lstitem.SubItems.Item(16).Text
                If lstitem.SubItems.Item(17).Text = "Import" Then
                    chkbxImport.Checked = True
                Else
                    chkbxImport.Checked = False
                End If
                ' The text is converted to Decimal. A value outside the control's Minimum to
                ' Maximum range throws ArgumentOutOfRangeException, which the catch reports,
                ' leaving later fields unset.
                nud20FT.Value = lstitem.SubItems.Item(35).Text
                ' Sub-item 36 comes from F40FT, after T20FT at 35.
                nud40FT.Value = lstitem.SubItems.Item(36).Text

                lblJobNumber.Text = lstitem.SubItems.Item(29).Text
                lblId.Text = lstitem.SubItems.Item(18).Text
                omid = lstitem.SubItems.Item(18).Text

                cboContainerType.Text = lstitem.SubItems.Item(19).Text
                txtSealNumber.Text = lstitem.SubItems.Item(20).Text
                txtCepsRotation.Text = lstitem.SubItems.Item(21).Text
                ' Rotation date is set here before the discharge terminal and port fields, so a
                ' conversion failure on it leaves those fields unset.
                dtpRotationDate.Value = lstitem.SubItems.Item(27).Text
                cboDischargeTerminal.Text = lstitem.SubItems.Item(22).Text
                txtDischargeTerminalCode.Text = lstitem.SubItems.Item(23).Text
                cboTransitPort.Text = lstitem.SubItems.Item(24).Text
                txtTransitPortCode.Text = lstitem.SubItems.Item(25).Text
                txtDischargePortCode.Text = lstitem.SubItems.Item(26).Text
                dtpDateReceived1.Value = lstitem.SubItems.Item(28).Text

                txtBoxFileNo.Text = lstitem.SubItems.Item(30).Text
                txtDeclarationNo.Text = lstitem.SubItems.Item(31).Text
                txtContainerMix.Text = lstitem.SubItems.Item(32).Text
                ' Sub-item 33 comes from CARLCL and is converted to Decimal for the car count,
                ' under the same range rule as the unit counters above.
                nudCars.Value = lstitem.SubItems.Item(33).Text

                cboDept.Text = lstitem.SubItems.Item(37).Text
                ' The text is converted implicitly to Boolean: "True" or "False" work, numeric
                ' text counts as True when nonzero, and other text throws into the catch.
                If lstitem.SubItems.Item(38).Text Then
                    chkbxEstimate.Checked = True
                Else
                    chkbxEstimate.Checked = False
                End If
                txtFreeDays.Text = lstitem.SubItems.Item(39).Text
                ' Here the house list and packages load before the buttons change, whereas the
                ' other two methods change the buttons first.
                fill_HouseListview()
                fillPackage(ohid)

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
            If _ar IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists masters whose ETA or sailing date falls between the two dates, depending on rbETA; it
    ''' uses the same column layout and read-back indexes as the text search.
    ''' </summary>
    Private Sub fill_Listview3(ByVal mdate1 As Date, ByVal mdate2 As Date)
        Dim ctr As Integer = 0

        Dim arr As ArrayList
        Dim oceanmaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing,
                                   "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "",
                                   "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        lvResults.Items.Clear()
        Try
            ' The radio button picks which date field the range applies to; both calls also
            ' receive the current direction.
            If rbETA.Checked = True Then
                arr = oceanmaster.selectmasterbyeta(mdate1, mdate2, direction)
            Else
                arr = oceanmaster.selectmasterbysailingdate(mdate1, mdate2, direction)
            End If

            For Each master As OceanMaster In arr
                Dim lstitem As New ListViewItem(master.billoflading.ToString)

                With lstitem.SubItems
                    .Add(master.voyage.ToString)
                    .Add(master.portofloading.name)
                    .Add(master.eta)
                    .Add(master.bookingnumber)
                    .Add(master.noofunits)
                    .Add(master.sailingdate.ToString)
                    .Add(master.grossweight)
                    .Add(master.volume.ToString)
                    .Add(master.containernumber.ToString)
                    .Add(master.shippingline.name.ToString)
                    .Add(master.loadingterminal.name)
                    .Add(master.portofdischarge.name)
                    .Add(master.mastervessel.name.ToString)
                    .Add(master.forwardingagent.name.ToString)
                    .Add(master.destinationagent.name.ToString)
                    .Add(master.destshipsagent.name.ToString)
                    .Add(master.direction.ToString)
                    .Add(master.oceanmasterid.ToString)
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
                    .Add(master.JobNumber)
                End With
                lstitem.Tag = master
                Me.Tag = master

                lvResults.Items.Add(lstitem)
                ctr = ctr + 1
            Next


            If ctr = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = ctr & " Records Found"
            End If
            Worker.Start()

            ' The single-result copy uses the same indexes as the text search, since the rows were
            ' built in the same order.
            If lvResults.Items.Count = 1 Then
                Dim lstitem As ListViewItem = lvResults.Items(0)

                txtBillLading.Text = lstitem.Text
                txtVoyage.Text = lstitem.SubItems.Item(1).Text
                cboPortOfLoading.Text = lstitem.SubItems.Item(2).Text
                dtpETA.Value = lstitem.SubItems.Item(3).Text
                txtBookNo.Text = lstitem.SubItems.Item(4).Text
                nudNoOfUnits.Text = lstitem.SubItems.Item(5).Text
                dtpSailingDate.Value = CDate(lstitem.SubItems.Item(6).Text)
                txtGrossWeight.Text = lstitem.SubItems.Item(7).Text
                txtVolume.Text = lstitem.SubItems.Item(8).Text
                txtContainerNo.Text = lstitem.SubItems.Item(9).Text
                cboShippingLine.Text = lstitem.SubItems.Item(10).Text
                cboLoadTerminal.Text = lstitem.SubItems.Item(11).Text
                cboPortOfDischarge.Text = lstitem.SubItems.Item(12).Text
                cboVessel.Text = lstitem.SubItems.Item(13).Text
                cboLoadingForwarder.Text = lstitem.SubItems.Item(14).Text
                cboDestForwarder.Text = lstitem.SubItems.Item(15).Text
                cboDestShipsAgent.Text = lstitem.SubItems.Item(16).Text
                If lstitem.SubItems.Item(17).Text = "Import" Then
                    chkbxImport.Checked = True
                Else
                    chkbxImport.Checked = False
                End If
                lblJobNumber.Text = lstitem.SubItems.Item(29).Text

                lblId.Text = lstitem.SubItems.Item(18).Text
                omid = lstitem.SubItems.Item(18).Text

                cboContainerType.Text = lstitem.SubItems.Item(19).Text
                txtSealNumber.Text = lstitem.SubItems.Item(20).Text
                txtCepsRotation.Text = lstitem.SubItems.Item(21).Text
                ' Rotation date is applied before the discharge terminal and port fields, so a bad
                ' date here leaves those unchanged.
                dtpRotationDate.Value = lstitem.SubItems.Item(27).Text
                cboDischargeTerminal.Text = lstitem.SubItems.Item(22).Text
                txtDischargeTerminalCode.Text = lstitem.SubItems.Item(23).Text
                cboTransitPort.Text = lstitem.SubItems.Item(24).Text
                txtTransitPortCode.Text = lstitem.SubItems.Item(25).Text
                txtDischargePortCode.Text = lstitem.SubItems.Item(26).Text
                dtpDateReceived1.Value = lstitem.SubItems.Item(28).Text

                btnHouseAdd.Enabled = True
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
                fill_HouseListview()
                fillPackage(ohid)
            Else
                ' Several or no results leave the edit fields reset and the form ready to add a
                ' new master.
                cleaner()
                btnHouseAdd.Enabled = False
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
            ' As in the text search, a failure inside selectmasterbyeta or
            ' selectmasterbysailingdate leaves arr Nothing, so no message is shown.
            If arr IsNot Nothing Then MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
