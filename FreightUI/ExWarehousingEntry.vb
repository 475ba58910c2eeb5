' Runs an entry form for ex-warehousing and re-export jobs. It fills its combos on load, saves the
' entered fields through OceanMaster.addoceanmastereXwH, searches packages by date range into
' lvNewBL, and deletes the clicked row's master record. Clicking a row copies its values into the
' controls and sets clid, NorrarixID_Common and oceanmasterID_All, which Save and Delete then
' read. Cancel sets those ids back to 0, so the form holds a new entry again. Several handlers
' also use the shared NewBillofLading value to carry text between this form and the dialogs it
' opens.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports LansaVex
Imports nativeSoftEncryption


''' <summary>
''' Entry form for ex-warehousing and re-export jobs. While oceanmasterID_All and
''' NorrarixID_Common are 0 the form holds a new entry; clicking a row in lvNewBL sets them to
''' that row's ids.
''' </summary>
Public Class ExWarehousingEntry

    Dim omid As Integer
    Dim ohid As Integer
    Dim pkgid As Integer
    Dim itmid As Integer
    ''' <summary>
    ''' Holds the containertypeid of the chosen container type and is passed to the save call; it
    ''' stays 0 until a type is selected.
    ''' </summary>
    Dim CnType As Integer
    Dim pgType As String
    Dim BLNo As String
    Dim cat As OceanMaster = New OceanMaster(, , , , , , , , , , , , , , , , , , , New User(myuserid))
    ''' <summary>
    ''' Holds the consignee's clientid; Save refuses to run while it is 0, and it is set by
    ''' consignee selection or by loading a list row.
    ''' </summary>
    Dim clid As Integer = 0
    Dim JType As String
    Dim type As String = ""


#Disable Warning CA2235 ' Mark all non-serializable fields
    Dim NorrarixID_Common As Integer = 0
    Dim oceanmasterID_All As Integer = 0
#Enable Warning CA2235 ' Mark all non-serializable fields

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Puts BLNo into both text boxes, but the Load handler runs after construction and sets
    ''' txtContainerNo back to "NA", so only the bill of lading value remains once the form is
    ''' shown.
    ''' </summary>
    Public Sub New(ByVal BLNo As String)

        InitializeComponent()

        txtBillLading.Text = BLNo

        txtContainerNo.Text = BLNo

    End Sub

    ''' <summary>
    ''' Fills the consignee, forwarder, container type and package type combos; the first exception
    ''' stops the rest and is shown in a message box.
    ''' </summary>
    Private Sub loadcombos()
        Dim addCombos As New loadsticombos
        Try
            addCombos.loadAllclients(cboConsignee)
            addCombos.loadagents(cboLoadingForwarder)
            addCombos.loadcontainertypeNone(cboContainerType)
            addCombos.loadpackagetypes(cboPackageType)
            addCombos.loadagents(cboLoadingForwarder)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Load Combos")
        End Try

    End Sub

    ''' <summary>
    ''' Copies the trimmed, upper-cased bill of lading into NewBillofLading on every close, so the
    ''' value is still available after this form is gone.
    ''' </summary>
    Private Sub NewEntry_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        NewBillofLading = txtBillLading.Text.ToUpper.Trim
    End Sub

    Private Sub NewEntry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim PrevoiusPackage As New package

        Dim ports As New loadsticombos

        Dim myCompany As New company

        ' Starts a new entry with container number "NA" and zero 20FT and 40FT counts.
        txtContainerNo.Text = "NA"
        nud20FT.Value = 0
        nud40FT.Value = 0

        Dim newmaster As New OceanMaster
        ' The warehouse receipt shown here is later passed unchanged to the save call.
        lblWR.Text = PrevoiusPackage.selectWarehouseReceipt()

        loadclients()

        loadcombos()

        loadShippingLine()

        myCompany = myCompany.SelectCompany

        ports.loadports(cboPortOfDischarge)
        ' Sets only the combo text to "TEMA" after loading ports; Save uses port(1) whatever this
        ' combo shows.
        cboPortOfDischarge.Text = "TEMA"


    End Sub

    Private Sub loadclients()

        Dim ldl As New loadsticombos

        ldl.loadAllclients(cboConsignee)
    End Sub

    ''' <summary>
    ''' Validates the consignee, builds an OceanMaster from the controls and saves it in one call.
    ''' On success the form closes; on a null result it stays open and reports the failure.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click
        If txtBillLading.Text = "" Or cboConsignee.Text = "" Or clid = 0 Then
            MsgBox("Please enter Declarartion No. and select Consignee", MsgBoxStyle.Information, "Bill of Lading")

        ElseIf clid = 0 Then
            MsgBox("Pease Select Consignee again", MsgBoxStyle.Information, "Bill of Lading")
        Else
            Try
                Dim cname As String
                ' Takes oceanmasterID_All as its id, which is 0 for a new entry and the clicked
                ' row's id after a list row is loaded.
                Dim newmaster As New OceanMaster With {.oceanmasterid = oceanmasterID_All}

                Dim newline As New shippingline(1)
                Dim newvessel As New vessel(1)
                Dim newagent As shippingagent
                If cboLoadingForwarder.Text = "" Then
                    newagent = New shippingagent(1)
                Else
                    ' If text is typed but no item is selected, SelectedItem is Nothing, reading
                    ' shippingagentid throws, and the Catch below shows the message.
                    newagent = New shippingagent(CType(cboLoadingForwarder.SelectedItem, shippingagent).shippingagentid)
                End If

                Dim newport As New port(1)

                Dim newuser As New User(myuserid)

                newmaster.direction = "Import"
                newmaster.billoflading = txtBillLading.Text.ToUpper.Trim
                NewBillofLading = txtBillLading.Text.ToUpper.Trim
                ' Both the job type and the container mix text follow the radio button, so the mix
                ' typed or built from the 20FT/40FT counts is overwritten on save.
                If rbExWarehousing.Checked Then
                    txtContainerMix.Text = "Ex/W"
                    newmaster.JobType = "EX-WAREHOUSING"
                Else
                    newmaster.JobType = "RE-EXPORT"
                    txtContainerMix.Text = "RE-EXP"
                End If

                newmaster.DeclarationNumber = txtDeclarationNumber.Text
                newmaster.containernumber = txtContainerNo.Text.ToUpper.Trim


                newmaster.portofdischarge = newport


                newmaster.user = newuser

                Dim newhouse As New norrarix(NorrarixID_Common)

                If clid = 0 Then
                    clid = CType(cboConsignee.SelectedItem, client).clientid
                End If
                cname = cboConsignee.Text


                newmaster.forwardingagent = newagent


                If cboShippingLine.Text = "" Then
                    newmaster.shippingline = New shippingline(1)

                Else
                    newmaster.shippingline = If(TryCast(cboShippingLine.SelectedItem, shippingline), newline)
                End If
                If cboVessel.Text = "" Then
                    newmaster.mastervessel = New vessel(1)

                Else
                    newmaster.mastervessel = If(TryCast(cboVessel.SelectedItem, vessel), newvessel)
                End If

                newmaster.House = newhouse

                If chkbxEstimate.Checked Then
                    newmaster.EstimateBL = True
                Else
                    newmaster.EstimateBL = False
                End If

                ' An empty package type is sent as "PACKAGE"; the package and unit counts are
                ' converted from the up-down controls, and CnType is 0 if no container type was
                ' chosen.
                Dim savedmaster As OceanMaster = newmaster.addoceanmastereXwH(clid, cname, txtDescription.Text, _
                IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text), _
                Convert.ToInt32(nudNoOfPkgs.Value), Convert.ToInt16(nudUnits.Value), CnType, lblWR.Text, txtWeight.Text)

                If savedmaster Is Nothing Then
                    lblResults.Text = "Master Save Unsuccessful"
                    Worker.Start()

                    Exit Sub


                End If
                lblResults.Text = "Master Save Successful"
                Worker.Start()

                Me.Close()
                Exit Sub


            Catch ex As Exception
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save Master at Quick Form")
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Reloads consignees after the add dialog, puts NewBillofLading into the consignee text, then
    ''' clears it so the value is not reused by the next reader.
    ''' </summary>
    Private Sub btnAddConsignee_Click(sender As System.Object, e As System.EventArgs) Handles btnAddConsignee.Click
        Dim newentry As New AddClients
        newentry.ShowDialog()
        loadclients()

        cboConsignee.Text = NewBillofLading
        NewBillofLading = ""


    End Sub

    Private Sub btnForwarder_Click(sender As System.Object, e As System.EventArgs) Handles btnForwarder.Click
        AddAgent.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reloads the agent list each time the combo is clicked.
    ''' </summary>
    Private Sub cboLoadingForwarder_Click(sender As System.Object, e As System.EventArgs) Handles cboLoadingForwarder.Click
        Dim at As New loadsticombos

        at.loadagents(cboLoadingForwarder)

    End Sub

    Private Sub cboConsignee_Click(sender As System.Object, e As System.EventArgs) Handles cboConsignee.Click
        loadclients()
    End Sub

    ''' <summary>
    ''' Records the selected type's id, and a type whose text contains "NONE" sets the unit count to
    ''' 0.
    ''' </summary>
    Private Sub cboContainerType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboContainerType.SelectedIndexChanged
        CnType = CType(cboContainerType.SelectedItem, LansaVex.containertype).containertypeid
        If cboContainerType.Text.Contains("NONE") Then
            nudUnits.Value = 0
        End If

        Exit Sub
    End Sub


    Private Sub cboPackageType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPackageType.SelectedIndexChanged

    End Sub

    Private Sub cboShippingLine_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboShippingLine.SelectedIndexChanged
        loadVessel()
    End Sub


    ''' <summary>
    ''' Builds a shippingline from the selected line's id and fills cboVessel with that line's
    ''' vessels; it runs each time the line selection changes.
    ''' </summary>
    Private Sub loadVessel()
        Dim cbo As New loadsticombos
        Dim newShipping As New shippingline(CType(cboShippingLine.SelectedItem, shippingline).shippinglineid)

        cbo.loadvessels(cboVessel, newShipping.shippinglineid)

    End Sub

    Private Sub nud20FT_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud20FT.ValueChanged
        Try
            ' Builds the mix from both counts, for example 2 and 1 gives "2 X 20FT 1 X 40FT" and
            ' units 3, while 0 and 1 gives " 1 X 40FT". If the sum is outside nudUnits' range, the
            ' assignment throws and the exception is ignored.
            txtContainerMix.Text = If(nud20FT.Value > 0, CStr(nud20FT.Value) & " X 20FT", "") & " " & If(nud40FT.Value > 0, CStr(nud40FT.Value) & " X 40FT", "")
            nudUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub


    Private Sub nud40FT_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud40FT.ValueChanged
        Try
            txtContainerMix.Text = If(nud20FT.Value > 0, CStr(nud20FT.Value) & " X 20FT", "") & " " & If(nud40FT.Value > 0, CStr(nud40FT.Value) & " X 40FT", "")
            nudUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the unit total current while digits are typed, before ValueChanged fires on leaving
    ''' the control.
    ''' </summary>
    Private Sub nud20FT_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles nud20FT.KeyUp
        Try
            nudUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    Private Sub nud40FT_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles nud40FT.KeyUp
        Try
            nudUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    Private Sub cboConsignee_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboConsignee.SelectedIndexChanged
        clid = CType(cboConsignee.SelectedItem, client).clientid
    End Sub


    ''' <summary>
    ''' Loads shipping lines for the current user through LoadTruckCompanies; any failure is ignored
    ''' and the combo keeps its contents.
    ''' </summary>
    Private Sub loadShippingLine()
        Try
            Dim routines As New loadsticombos
            routines.LoadTruckCompanies(cboShippingLine, myuserid)

        Catch ex As Exception
            Exit Sub
        End Try

    End Sub


    Private Sub rbAirWayBill_CheckedChanged(sender As Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' After the add dialog, reloads shipping lines and shows NewBillofLading as the combo text,
    ''' then clears it; the vessel button below does the same for vessels.
    ''' </summary>
    Private Sub btnShippineline_Click(sender As System.Object, e As System.EventArgs) Handles btnShippineline.Click
        Dim shpline As New AddShippingLine("road", cboShippingLine.Text)
        shpline.ShowDialog()
        loadShippingLine()

        cboShippingLine.Text = NewBillofLading
        NewBillofLading = ""

    End Sub

    Private Sub btnVessel_Click(sender As System.Object, e As System.EventArgs) Handles btnVessel.Click
        Dim vesselentry As New AddVessel("Road", cboVessel.Text, cboShippingLine.Text)
        vesselentry.ShowDialog()

        loadVessel()
        cboVessel.Text = NewBillofLading
        NewBillofLading = ""

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click

        Try

            Dim addpackage As New package
            Dim result As ArrayList = Nothing
            ' Compares only the date parts of the two pickers and hands the returned ArrayList to
            ' the list view.
            result = addpackage.selectExWHItems(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvNewBL.SetObjects(result)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Search")
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Uses oceanmasterID_All from the last clicked row, or 0 if none was loaded; only a result
        ' of 1 shows "Deleted" and reruns the search, and any other result shows nothing.
        Dim deleteom As New OceanMaster(oceanmasterID_All)
        If MsgBox("Do you want to delete this BL?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            'proceed
            Dim result As Integer = deleteom.deleteoceanmaster

            If result = 1 Then
                MsgBox("Deleted")
                btnSearch.PerformClick()
            End If

        End If

    End Sub


    ''' <summary>
    ''' Returns the form to the new-entry state by zeroing both ids and clid and clearing the entry
    ''' fields; the implicit conversion writes "0" into txtWeight.
    ''' </summary>
    Private Sub btnCamcel_Click(sender As System.Object, e As System.EventArgs) Handles btnCamcel.Click
        NorrarixID_Common = 0
        oceanmasterID_All = 0
        txtContainerNo.Text = "NA"
        cboConsignee.Text = ""
        clid = 0
        nud20FT.Value = 0
        nud40FT.Value = 0
        txtDescription.Text = ""
        txtWeight.Text = 0
        nudNoOfPkgs.Value = 0
        txtBillLading.Text = ""
        txtDeclarationNumber.Text = ""
        loadclients()
        rbExWarehousing.Checked = True
    End Sub

    Private Async Function GetLvNewBLObjects() As Task(Of String)
        ' Awaiting the 10 ms delay means SelectedObjects is read only after the Click handler has
        ' returned to the message loop.
        Await System.Threading.Tasks.Task.Delay(10)

        Dim newPackage As package

        ' Each selected row overwrites the same controls and ids, so with several rows selected
        ' the last one wins.
        For Each newPackage In lvNewBL.SelectedObjects
            Try

                ' Set first as well, so an error further down cannot leave the previous row's
                ' consignee id in place.
                clid = newPackage.client.clientid

                NorrarixID_Common = newPackage.norrarix.norrarixid

                txtBillLading.Text = newPackage.norrarix.oceanmaster.billoflading
                oceanmasterID_All = newPackage.norrarix.oceanmaster.oceanmasterid
                cboLoadingForwarder.Text = newPackage.norrarix.oceanmaster.forwardingagent.name
                cboShippingLine.Text = newPackage.norrarix.oceanmaster.shippingline.name
                cboVessel.Text = newPackage.norrarix.oceanmaster.mastervessel.name
                txtContainerNo.Text = newPackage.norrarix.oceanmaster.containernumber
                cboPortOfDischarge.Text = newPackage.norrarix.oceanmaster.portofdischarge.name
                cboContainerType.Text = newPackage.norrarix.oceanmaster.mycontainertype.containertypename
                cboConsignee.Text = newPackage.norrarix.consignee.clientcombo
                clid = newPackage.client.clientid
                cboPackageType.Text = newPackage.packagetype
                txtDescription.Text = newPackage.description
                txtDeclarationNumber.Text = newPackage.norrarix.oceanmaster.DeclarationNumber
                nudNoOfPkgs.Value = newPackage.NoOfPkgs
                txtWeight.Text = newPackage.weight
                ' Any job type other than "EX-WAREHOUSING" selects re-export.
                If newPackage.norrarix.oceanmaster.JobType = "EX-WAREHOUSING" Then
                    rbExWarehousing.Checked = True
                Else
                    rbReExport.Checked = True
                End If

            Catch ex As Exception
                ' On the first failing row, fields set before the error keep their new values and
                ' the remaining rows are skipped.
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Load Entry")
                Exit For
            End Try

        Next
        Return "OK"

    End Function


    ''' <summary>
    ''' Awaits the row load; the returned "OK" is ignored.
    ''' </summary>
    Private Async Sub lvNewBL_Click(sender As System.Object, e As System.EventArgs) Handles lvNewBL.Click
        Await GetLvNewBLObjects()

    End Sub


End Class
