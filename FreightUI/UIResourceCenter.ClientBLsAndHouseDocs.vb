' Fills the bill-of-lading list from the in-memory dbArray of OceanMaster records, filtered by the
' direction combo. Picking a bill by click or by the Up/Down keys fills the detail panels and sets
' shared fields such as masterID, vDirection and the job fields. It then refills the house,
' tracking, charge and warehouse views through other methods of the class. House documents for the
' current HouseID are listed, and clicking one writes its PDF attachments to disk and opens them.
Imports LansaVex
Imports System.Data.OleDb
Imports BrightIdeasSoftware
Imports MimeKit
Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lvBLList from dbArray and does nothing while dbArray is Nothing. "Import" or
    ''' "Export" keeps only that direction. Any other combo text lists records whose direction is
    ''' either of the two, so records with any other direction value are never shown.
    ''' </summary>
    Private Sub fillClientBLs()
        If dbArray IsNot Nothing Then
            If cboDirection.Text = "Import" Then
                Dim searchResults = From master As OceanMaster In dbArray
                            Where master.direction = "Import"
                            Select master

                lvBLList.SetObjects(searchResults)
            ElseIf cboDirection.Text = "Export" Then
                Dim searchResults = From master As OceanMaster In dbArray
                Where master.direction = "Export"
                Select master

                lvBLList.SetObjects(searchResults)
            Else
                Dim searchResults = From master As OceanMaster In dbArray
                            Where master.direction = "Export" Or master.direction = "Import"
                            Select master

                lvBLList.SetObjects(searchResults)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Selects matching lvMaster rows rather than hiding the others, and scrolls each match into
    ''' view, so the last match ends up visible. Passing "All" selects every row. Each row must have
    ''' at least 19 subitems for the index to resolve.
    ''' </summary>
    Private Sub FilterListViewByDirection(ByVal direction As String)
        For Each lvi As ListViewItem In Me.lvMaster.Items
            ' Assuming the direction information is stored in the 19th column of the ListView (index 18)
            Dim itemDirection As String = lvi.SubItems(18).Text

            ' Check if the item's direction matches the selected direction from the ComboBox
            If direction = "All" OrElse direction = itemDirection Then
                ' Select and ensure the item is visible
                lvi.Selected = True
                lvi.EnsureVisible()
            Else
                lvi.Selected = False
            End If
        Next
    End Sub

    Private Sub lnkFreshHouseTracking_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFreshHouseTracking.LinkClicked
        fillHouseTracking()
    End Sub

    Private Sub lvHouse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvHouse.SelectedIndexChanged


    End Sub
    Private Sub cboDirection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDirection.SelectedIndexChanged
        fillClientBLs()
    End Sub

    ''' <summary>
    ''' Up and Down change the selection without raising Click, so the detail fill is rerun on key
    ''' release. Exceptions are ignored here.
    ''' </summary>
    Private Sub lvBLList_KeyUp(sender As Object, e As KeyEventArgs) Handles lvBLList.KeyUp
        Try
            If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
                lvBLList_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected OceanMaster into the labels and shared fields, clears the child lists
    ''' and totals, then refills the dependent views for that master. If several rows are selected,
    ''' the loop runs once per row and the last one processed is left on screen. Returns "OK" when
    ''' every pass completes.
    ''' </summary>
    Private Async Function GetLvBLObjects() As Task(Of String)
        ' Yields to the message loop for about 10 ms before SelectedObjects is read.
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each selMaster As OceanMaster In lvBLList.SelectedObjects
                Dim mstrs As OceanMaster = selMaster
                With mstrs
                    lblMasterBillofLading.Text = .billoflading
                    masterID = .oceanmasterid
                    lblShipper.Text = .forwardingagent.name
                    lblStatus.Text = .status
                    vDirection = .direction

                    lblForwardingAgent.Text = .forwardingagent.name
                    NoOfContainers = .noofunits
                    lblVehicleCat.Text = .mastervessel.name
                    _forwarderid = .forwardingagent.shippingagentid
                    cboForwarders.Text = .forwardingagent.name
                    lblVesselName.Text = .mastervessel.name
                    lblPort.Text = .portofloading.name
                    lblTerminal.Text = .dischargeterminal.name
                    lblContainerType.Text = .mycontainertype.containertypename + " " + .mycontainertype.containertype
                    lblNoOfUnits.Text = .noofunits
                    lblContainerNumber.Text = .containernumber
                    lblETA.Text = .eta

                    jbType = .JobType
                    boxNo = .BoxFileNo
                    jbNo = .JobNumber
                    lblBoxFileNo.Text = .BoxFileNo
                    lblEntry.Text = .user.name

                    lblJobNumber.Text = .JobNumber
                    lblDateReceived.Text = .stamp
                    ' Only consolidation jobs can show the edit-house button, and only when
                    ' softUse is not 2 and the user group is not Frontdesk.
                    If .JobType = "CONSOLIDATION" Then
                        btnEditHouse.Visible = softUse <> 2 AndAlso UserGroup <> "Frontdesk"
                        btnEditHouse.Enabled = True
                    Else
                        btnEditHouse.Visible = False
                    End If
                    'clear
                    lvTracking.Items.Clear()
                    lvInvoices.Items.Clear()
                    lvCharges.Items.Clear()
                    lvItems.Items.Clear()
                    lvPackages.Items.Clear()
                    lvTracking.Items.Clear()
                    lblConsignee.Text = ""
                    lblNotify.Text = ""
                    lblTotalOwedbyClient.Text = 0
                    lblTotalDue.Text = 0
                    totalMasterDiscount = 0
                    lblClientDeposit.Text = 0

                    'end
                    fill_HouseListview(.oceanmasterid)
                    fill_TrackingListView()
                    ' Discounts, charges and expenses load only when Accounts is True; otherwise
                    ' the totals keep the zeros set above.
                    If Accounts = True Then
                        MasterDiscounts()
                        loadmastercharges()
                        totalexpenses()
                    End If
                    unstuffwarehouse()
                    tsNoOfHouses.Text = NoOfHouses
                    ' With zero houses the alert timer starts. Otherwise the alert label is hidden
                    ' and both alert timers stop.
                    If NoOfHouses = 0 Then
                        tmrHouseAlert.Start()
                    Else
                        lblHouseAlert.Visible = False
                        tmrHouseAlert.Stop()
                        tmrHouseAlert2.Stop()
                    End If
                    If lblStatus.Text = "Unstuffed" Then
                        lnkChangeStatus.Enabled = False
                    Else
                        lnkChangeStatus.Enabled = True
                    End If

                End With
            Next
            Return "OK"
        Catch ex As Exception
            ' Any exception stops the fill partway, leaving some panels updated and others
            ' cleared, and is shown to the user as well as reported through this return value.
            MessageBox.Show(ex.Message)
            Return "Error"
        End Try
    End Function
    ''' <summary>
    ''' Lists the documents of the current HouseID, but only when CompDocument is True. Row text is
    ''' name, type, a line break, then number and extension. The six added subitems put docid at
    ''' index 6, which lvHouseDocs_Click reads back.
    ''' </summary>
    Private Async Sub loadDocs()

        If CompDocument = True Then
            Dim Doc As New housedocument(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "")
            lvHouseDocs.Items.Clear()
            Dim docs As ArrayList = Await Doc.selecthousedocument(HouseID)
            For Each lvh As housedocument In docs
                Dim lvlitems As New ListViewItem(lvh.docname & " " + lvh.doctype + vbNewLine + lvh.docnumber + lvh.DocFileExtension, 1)
                With lvlitems.SubItems
                    .Add(lvh.docname)
                    .Add(lvh.docnumber)
                    .Add(lvh.doctype)
                    .Add(lvh.docdescription)
                    .Add(lvh.docdate)
                    .Add(lvh.docid)
                End With
                lvHouseDocs.Items.Add(lvlitems)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Reads the docid from subitem 6 of the first selected row, loads that document by id and
    ''' opens each PDF copy with the default handler. A click with nothing selected throws on
    ''' SelectedItems(0), and the outer catch ends the handler silently.
    ''' </summary>
    Private Async Sub lvHouseDocs_Click(sender As Object, e As EventArgs) Handles lvHouseDocs.Click
        Try
            Dim myitem = lvHouseDocs.SelectedItems(0)
            housedocid = myitem.SubItems(6).Text
            Dim AttachedDoc As New housedocument(housedocid, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "")
            Dim attachedDocs As ArrayList = Await AttachedDoc.selecthousedocument()
            Dim bts() As Byte
            For Each doc As housedocument In attachedDocs
                If doc.DocFileExtension = ".pdf" Then
                    ' Each PDF is written to a file named after its docid with append set to False,
                    ' replacing any earlier copy of that document before it is opened. Non-PDF
                    ' attachments are skipped.
                    Try
                        Dim pdfPath As String = AppDir & "\2084\sendoc_" & CStr(doc.docid) & ".pdf"
                        My.Computer.FileSystem.WriteAllBytes(pdfPath, doc.docimage, False)
                        Process.Start(pdfPath)
                    Catch docEx As Exception
                        MessageBox.Show(docEx.Message)
                    End Try
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both Click and the arrow-key handler route here to refill the details for the current
    ''' selection.
    ''' </summary>
    Private Async Sub lvBLList_Click(sender As Object, e As EventArgs) Handles lvBLList.Click
        Dim mlist = Await GetLvBLObjects()
    End Sub

End Class
