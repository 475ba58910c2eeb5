' Manages the house records of one ocean master in this form: it lists houses, updates or deletes
' the selected house, and switches the buttons between browse, add and edit modes. The two fill
' methods load rows into lvResults by fixed sub-item positions, and the edit path, updateInfo and
' the weight check read values back by those same positions. lblOceanMasterId, lblId, TotalHseWt,
' ConsignedToId and clID are the state the methods share. The captions on btnAdd and btnExit act
' as the mode: the click handlers branch on them, and each save or cancel path sets them back.
' Worker is a timer that clears the status labels on its next tick.
Imports LansaVex
Imports Stimulsoft.Report
Partial Public Class AddHouseOcean
    Inherits System.Windows.Forms.Form

    Private Sub updateInfo()
        Try
            ' Both labels must hold numbers. Otherwise CDec throws and the outer Catch shows the
            ' error without saving. A "No" answer leaves the form in edit mode.
            Dim oldHseWt As Decimal = 0
            ' Finds the listed weight of the house being edited so it can be taken out of the
            ' running total. Sub-item 9 holds the house id and sub-item 6 holds its weight. If the
            ' house is not listed, nothing is taken out.
            For Each hseItem As ListViewItem In lvResults.Items
                If hseItem.SubItems(9).Text = lblId.Text Then oldHseWt = CDec(hseItem.SubItems(6).Text)
            Next
            ' Example: total 1000, this house was 200 and is now 300, consolidated 1000. Then 1000
            ' - 200 + 300 = 1100, which is more than 1000, so the user is asked to confirm.
            If CDec(lblCurrentTotalHseWt.Text) - oldHseWt + CDec(txtGrossWeight.Text.Trim()) > CDec(lblConsolidatedGW.Text) Then
                If MsgBox("The total gross weight of houses is more than the consolidated gross weight." & vbNewLine &
                          "Do you want to save house details anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = vbNo Then Exit Sub
            End If

            Dim mynorrarix As New norrarix()
            Dim myOceanMaster As New OceanMaster(CInt(lblOceanMasterId.Text))
            ' With no consignee selected, the cast gives Nothing and reading clientid throws. The
            ' outer Catch reports that and nothing is saved.
            Dim myClient As New client(CType(cboConsignee.SelectedItem, client).clientid)
            Dim myuser As New User(ModMain.myuserid)
            mynorrarix.norrarixid = lblId.Text
            mynorrarix.billoflading = txtBillLading.Text.Trim()
            mynorrarix.consignee = myClient
            mynorrarix.notify = cboNotify.Text
            mynorrarix.oceanmaster = myOceanMaster
            mynorrarix.weight = txtGrossWeight.Text.Trim()
            mynorrarix.volume = txtVolume.Text
            mynorrarix.notes = txtNotes.Text
            mynorrarix.trackingstatus = lblStatus.Text
            If rbNotifyAgent.Checked = True Then mynorrarix.agentNotify = True Else mynorrarix.agentNotify = False
            mynorrarix.user = myuser
            mynorrarix.container_status = "CONSOLIDATION"
            If chkbxShowInManifest.Checked = True Then mynorrarix.showInManifest = True Else mynorrarix.showInManifest = False
            mynorrarix.JobDescription = txtJobDescription.Text
            mynorrarix.FreightTerms = cbofreightPayment.Text

            ' ConsignedToId is set by the fill methods when a single house loads, falling back to
            ' the consignee's id.
            mynorrarix.ConsignedTo = New client(ConsignedToId)
            If mynorrarix.editnorrarix1 Then
                ' The shipper link is saved separately after the house record: an empty shipper
                ' box removes the link, and otherwise it is replaced with the selected agent.
                If cboShippers.Text = "" Then
                    Dim deleteshipper As New norrarix
                    deleteshipper.deletenorrarixshipper(CInt(lblId.Text))
                Else
                    Dim houseId As Integer = CInt(lblId.Text)
                    Dim shipperId As Integer = CType(cboShippers.SelectedItem, shippingagent).shippingagentid
                    Try
                        ' edithouseshipper catches its own errors and returns False, so a failure is
                        ' reported as an unsuccessful update.
                        If Not mynorrarix.edithouseshipper(houseId, shipperId) Then
                            lblSaveResults.Text = "Update Unsuccessful"
                            Exit Sub
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                        lblSaveResults.Text = "Update Unsuccessful"
                        Exit Sub
                    End Try
                End If
                ' "Update Successful" is shown only after both the house and its shipper link are
                ' saved.
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                Exit Sub
            End If
            ' Returns the form to browse mode. fill_HouseListview runs first so TotalHseWt and
            ' lblCurrentTotalHseWt are recomputed from the saved weights. It may also load a lone
            ' house and set the caption to "&Edit", but the lines after it set the caption back to
            ' "&Add" and cleaner empties the text boxes.
            txtSearcher.Enabled = True
            lvResults.Enabled = True
            btnLoadAll.Enabled = True
            fill_HouseListview()
            btnAddMorePackage.Enabled = False
            ' Starting Worker schedules tmrWk_Tick, which blanks the result label after one
            ' interval.
            Worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Loads into lvResults the houses of the current master that match value. Rows here stop at
    ''' sub-item 16 and have no consigned-to columns, so the lone-row case reads ConsignedTo from
    ''' the Tag. Any exception ends the method silently, leaving the rows added so far.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Try
            Dim myitems As System.Collections.ArrayList
            Dim counter As Integer = 0
            Dim myhouse As New norrarix

            Dim mymaster As OceanMaster
            lvResults.Items.Clear()
            mymaster = New OceanMaster(CInt(lblOceanMasterId.Text))
            myhouse.oceanmaster = mymaster
            myitems = myhouse.searchnorrarix(value, CInt(lblOceanMasterId.Text))
            For Each myhouse In myitems
                Dim myitem As New ListViewItem(myhouse.billoflading.ToString)
                With myitem.SubItems
                    .Add(myhouse.consignee.name + " [ " + myhouse.consignee.clientnumber + " ]")
                    .Add(myhouse.notify)
                    .Add(myhouse.trackingstatus)
                    .Add(myhouse.oceanmaster.mycontainertype.containertypename + " " + myhouse.oceanmaster.mycontainertype.containertype)
                    .Add(myhouse.oceanmaster.containernumber)
                    .Add(CStr(myhouse.weight))
                    .Add(CStr(myhouse.volume))
                    .Add(myhouse.notes)
                    .Add(CStr(myhouse.norrarixid))
                    .Add(CStr(myhouse.oceanmaster.oceanmasterid))
                    .Add(CStr(myhouse.agentConsignee))
                    .Add(CStr(myhouse.agentNotify))
                    .Add(CStr(myhouse.showInManifest))
                    .Add(CStr(myhouse.consignee.clientid))
                    .Add(myhouse.JobDescription)
                    .Add(myhouse.FreightTerms)

                End With
                myitem.Tag = myhouse
                lvResults.Items.Add(myitem)
                counter = counter + 1
                ' mymaster is reassigned here but not read again in this method.
                mymaster = myhouse.oceanmaster

            Next
            If counter = 1 Then
                lblResults.Text = CStr(1) + " Record Found"
            Else
                lblResults.Text = CStr(counter) + " Records Found"
            End If
            tsNoOfHouses.Text = counter
            Worker.Start()
            ' With exactly one match the house loads straight into the form and the form enters
            ' edit mode, so the user can go straight to btnAdd ("&Edit").
            If lvResults.Items.Count = 1 Then

                With lvResults.Items(0)
                    txtBillLading.Text = .Text
                    ' Sub-items 12 and 13 hold CStr of a Boolean, so the text "True" matches.
                    If (.SubItems(12).Text = True) Then
                        rbNotifyAgent.Checked = True
                    Else
                        rbNotifyClient.Checked = True
                    End If
                    cboConsignee.Text = .SubItems(1).Text
                    cboNotify.Text = .SubItems(2).Text
                    lblStatus.Text = .SubItems(3).Text
                    lblContainertype.Text = .SubItems(4).Text
                    lblContainerNumber.Text = .SubItems(5).Text
                    txtGrossWeight.Text = .SubItems(6).Text
                    txtVolume.Text = .SubItems(7).Text
                    txtNotes.Text = .SubItems(8).Text
                    clID = CInt(.SubItems(14).Text)
                    lblId.Text = .SubItems(9).Text
                    lblOceanMasterId.Text = .SubItems(10).Text
                    txtJobDescription.Text = .SubItems(15).Text
                    cbofreightPayment.Text = .SubItems(16).Text
                    If (.SubItems(13).Text = True) Then
                        chkbxShowInManifest.Checked = True
                    Else
                        chkbxShowInManifest.Checked = False
                    End If
                    Dim tagHouse As norrarix = CType(.Tag, norrarix)
                    ' A missing consigned-to client, or one with id 0, means the goods go to the
                    ' consignee itself, so clID is used.
                    If tagHouse.ConsignedTo Is Nothing OrElse tagHouse.ConsignedTo.clientid = 0 Then
                        ConsignedToId = clID
                    Else
                        ConsignedToId = tagHouse.ConsignedTo.clientid
                    End If
                End With
                hsestatus()
                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
                lnkChangeStatus.Enabled = True
                btnAddMorePackage.Enabled = True

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads every house of the current master and sums their weights into TotalHseWt, which
    ''' updateInfo's overweight check reads back through lblCurrentTotalHseWt. With no houses it
    ''' shows the master's own figures instead. An exception anywhere ends the fill silently through
    ''' the empty outer Catch.
    ''' </summary>
    Private Sub fill_HouseListview()
        Try
            TotalHseWt = 0
            Dim counter As Integer = 0
            Dim myhouse As New norrarix


            Dim mymaster As OceanMaster
            lvResults.Items.Clear()
            mymaster = New OceanMaster(CInt(lblOceanMasterId.Text))
            myhouse.oceanmaster = mymaster
            ' selectnorrarixs takes no argument, so the master set just above is the only
            ' context this call receives.
            Dim mylist As ArrayList = myhouse.selectnorrarixs()
            If mylist Is Nothing OrElse mylist.Count = 0 Then
                ' No houses yet: the labels come from the master record. Because lvResults was
                ' cleared above, the count is always 0 here, so the master's gross weight is
                ' offered as the first house's weight.
                Dim mymastertmp As ArrayList = mymaster.selectbymasterid(CInt(lblOceanMasterId.Text))
                For Each mm As OceanMaster In mymastertmp
                    lblConsolidatedGW.Text = CStr(mm.grossweight)
                    lblContainerNumber.Text = mm.containernumber
                    lblContainertype.Text = mm.mycontainertype.containertypename
                    If lvResults.Items.Count = 0 Then
                        txtGrossWeight.Text = CStr(mm.grossweight)
                    End If
                Next
            Else
                For Each myhouse In mylist
                    Dim myitem As New ListViewItem(myhouse.billoflading.ToString)
                    With myitem.SubItems
                        .Add(myhouse.consignee.name + " [ " + myhouse.consignee.clientnumber + " ]")
                        ' For a client notify, the consignee's client number is added to the shown
                        ' notify text. For an agent notify the text stays as stored, and the radio
                        ' button is set for every such row.
                        If myhouse.agentNotify = False Then
                            .Add(myhouse.notify + " [ " + myhouse.consignee.clientnumber + " ]")
                        Else
                            rbNotifyAgent.Checked = True
                            .Add(myhouse.notify)
                        End If
                        .Add(myhouse.trackingstatus)
                        .Add(myhouse.oceanmaster.mycontainertype.containertypename + " " + myhouse.oceanmaster.mycontainertype.containertype)
                        .Add(myhouse.oceanmaster.containernumber)
                        .Add(CStr(myhouse.weight))
                        .Add(CStr(myhouse.volume))
                        .Add(myhouse.notes)
                        .Add(CStr(myhouse.norrarixid))
                        .Add(CStr(myhouse.oceanmaster.oceanmasterid))
                        .Add(CStr(myhouse.agentConsignee))
                        .Add(CStr(myhouse.agentNotify))
                        .Add(CStr(myhouse.showInManifest))
                        .Add(CStr(myhouse.consignee.clientid))
                        .Add(myhouse.JobDescription)
                        .Add(myhouse.FreightTerms)
                        ' Sub-items 17 and 18 exist only in rows built here. The lone-row block
                        ' below reads them.
                        .Add(CStr(myhouse.ConsignedTo.clientid))
                        .Add(myhouse.ConsignedTo.name + " [ " + myhouse.ConsignedTo.clientnumber + " ]")
                    End With
                    mymaster = myhouse.oceanmaster
                    ' A weight that cannot be added is skipped, so only that house is left out of
                    ' TotalHseWt and the listing goes on.
                    Try
                        TotalHseWt = TotalHseWt + myhouse.weight
                    Catch ex As Exception

                    End Try

                    myitem.Tag = myhouse
                    lvResults.Items.Add(myitem)
                    counter = counter + 1
                Next
                lblCurrentTotalHseWt.Text = CStr(TotalHseWt)
                If counter = 1 Then
                    lblResults.Text = CStr(1) + " Record Found"
                Else
                    lblResults.Text = CStr(counter) + " Records Found"
                End If
                tsNoOfHouses.Text = counter
                If lvResults.Items.Count = 1 Then

                    With lvResults.Items(0)
                        txtBillLading.Text = .Text
                        If (.SubItems(12).Text = True) Then
                            rbNotifyAgent.Checked = True
                        Else
                            rbNotifyClient.Checked = True
                        End If

                        cboConsignee.Text = .SubItems(1).Text
                        If (.SubItems(12).Text = True) Then
                            rbNotifyAgent.Checked = True
                        Else
                            rbNotifyClient.Checked = True
                        End If
                        cboNotify.Text = .SubItems(2).Text
                        lblStatus.Text = .SubItems(3).Text
                        lblContainertype.Text = .SubItems(4).Text
                        lblContainerNumber.Text = .SubItems(5).Text
                        txtGrossWeight.Text = .SubItems(6).Text
                        txtVolume.Text = .SubItems(7).Text
                        txtNotes.Text = .SubItems(8).Text
                        txtJobDescription.Text = .SubItems(15).Text
                        lblId.Text = .SubItems(9).Text
                        lblOceanMasterId.Text = .SubItems(10).Text
                        cbofreightPayment.Text = .SubItems(16).Text
                        clID = CInt(.SubItems(14).Text)
                        If (.SubItems(13).Text = True) Then
                            chkbxShowInManifest.Checked = True
                        Else
                            chkbxShowInManifest.Checked = False
                        End If
                        ' Example with consignee id 42 in sub-item 14: a consigned-to id of 0
                        ' hides cboConsignedTo and uses 42; an id of 57 ticks
                        ' chkbxDifferentConsignee and shows its name; an id of 42 leaves the box
                        ' unticked and empty.
                        ConsignedToId = .SubItems(17).Text
                        If CInt(.SubItems(17).Text) = 0 Then
                            cboConsignedTo.Visible = False
                            ConsignedToId = clID
                        End If
                        If CInt(.SubItems(17).Text) <> CInt(.SubItems(14).Text) And CInt(.SubItems(17).Text) <> 0 Then
                            chkbxDifferentConsignee.Checked = True
                            cboConsignedTo.Text = .SubItems(18).Text
                        Else
                            chkbxDifferentConsignee.Checked = False
                            cboConsignedTo.Text = ""
                        End If
                    End With
                    hsestatus()
                    btnAdd.Text = "&Edit"
                    btnExit.Text = "&Cancel"
                    lnkChangeStatus.Enabled = True
                    btnAddMorePackage.Enabled = True

                End If
                ' mymaster is the master of the last house listed, so the labels come from that
                ' house's master.
                lblConsolidatedGW.Text = CStr(mymaster.grossweight)
                lblContainerNumber.Text = mymaster.containernumber
                lblContainertype.Text = mymaster.mycontainertype.containertypename
                Worker.Start()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Deletes the house whose id is in lblId, then reloads the list and returns the form to browse
    ''' mode.
    ''' </summary>
    Private Sub deleteInfo()
        Dim mynorrarix As New norrarix
        mynorrarix.norrarixid = lblId.Text
        ' deletenorrarix returning 0 marks failure. Unlike updateInfo, the form is reset either
        ' way.
        If mynorrarix.deletenorrarix = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        fill_HouseListview()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False

    End Sub
    ''' <summary>
    ''' Clears only the four text boxes. Combo boxes, labels and radio buttons keep their values.
    ''' </summary>
    Private Sub cleaner()

        txtBillLading.Text = ""
        txtGrossWeight.Text = ""
        txtVolume.Text = ""
        txtNotes.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the mode. "&Add" and "&Edit" unlock pnlMain and lock the list and search.
        ' "&Save" and "&Update" save, and each save path sets the caption back on its own.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtBillLading.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                lblStatus.Text = ""
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtBillLading.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                ' pnlPackage is hidden only when editing an existing house. The add path leaves
                ' its visibility as it is.
                pnlPackage.Visible = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Update"
                ' myerrors runs before each save call.
                myerrors()
                updateInfo()

            Case "&Save"
                myerrors()
                package = False
                saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' One-shot: the timer stops after blanking the three status labels once.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblResults.Text = ""
        lblMessage.Text = ""
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form. Any other caption means a mode is in progress, so it is
        ' cancelled and browse mode is restored without saving.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()

                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
                btnAddMorePackage.Enabled = False
                ' Putting back the literal placeholder text means no house id remains selected.
                lblId.Text = "lblId"
                lnkChangeStatus.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Empties the search box and the list but leaves the record count and total weight labels as
    ''' they are.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtSearcher.Text = ""
        lvResults.Items.Clear()
        txtSearcher.Focus()

    End Sub

End Class
