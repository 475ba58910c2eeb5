' Runs the transport entry screen: the search boxes and date pickers fill lvResults with masters
' or waybills, and a single match loads its fields into the entry panel. Choosing a master or
' house leads to a reload of its consignee (fill_HouseListview) and then its packages
' (fillPackage). The caption of btnAdd holds the form's mode and decides whether a click opens,
' saves or updates an entry. The id fields omid, ohid, pkgid and waybillid, plus clID and _cons,
' are the state shared between these steps. omid must be set before houses are listed, and ohid
' before packages are listed or added. Worker clears the status labels one tick after each message
' is posted.
Imports LansaVex
Imports LansaVex.User
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO.File
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UITransportEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbEntryDate As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboDate As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbSailingDate As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSearch1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    ''' <summary>
    ''' tmrSearcher is also a Windows Forms Timer, so its Tick runs on the UI thread between other
    ''' UI messages. It never fires while another handler on this form is still running.
    ''' </summary>
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    ''' <summary>
    ''' Worker is a Windows Forms Timer, not a background thread. Its Tick handler runs on the UI
    ''' thread, so it can touch controls without Invoke, but anything slow in it freezes the form
    ''' until it returns.
    ''' </summary>
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents PortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' These four StiComboBox fields are the kind that clear blanks, but only if they sit directly
    ''' on pnlMain.
    ''' </summary>
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboLicenseNo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxEditLicense As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxEditDriver As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lnkExistingBL As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel

    ''' <summary>
    ''' Until code assigns them, the Integer and Int16 fields hold 0, the Booleans hold False, and
    ''' the String and object fields hold Nothing. A 0 id is therefore indistinguishable from an
    ''' unassigned one here.
    ''' </summary>
    Private omid As Integer
    ''' <summary>
    ''' ohid is the house id. The waybill searches, fill_HouseListview and saveHouse set it.
    ''' updateHouse, savePackages and fillPackage act on the house it names.
    ''' </summary>
    Private ohid As Integer
    ''' <summary>
    ''' fillPackage sets this only when exactly one package is listed. With several packages it
    ''' keeps its previous value.
    ''' </summary>
    Private pkgid As Integer
    Private itmid As Integer
    Private VehicleCat As String
    ''' <summary>
    ''' OriginID and DestID are Int16, so they hold only -32768 to 32767. With VB's default overflow
    ''' checking, assigning a larger Integer throws an OverflowException instead of wrapping.
    ''' Widening them means changing every place that assigns them.
    ''' </summary>
    Private OriginID As Int16
    Private DestID As Int16
    ''' <summary>
    ''' The waybill searches set this from column 15 of a single match.
    ''' </summary>
    Private waybillid As Integer
    Private oldDriverName As String
    ''' <summary>Marks the required fields left blank; saveInfo decides whether the save goes ahead.</summary>
    Private Sub ErrorMessages()
        ' Only an exactly empty Text is flagged, so a field holding only spaces passes as filled.
        For Each ctl As Control In New Control() {txtBillLading, txtContainerNo, cboContainerType, cboPortOfLoading, cboConsignee, txtDescription}
            If ctl.Text = "" Then
                ErrorProvider1.SetError(ctl, "Cannot leave blank")
            Else
                ' Setting an empty message removes any error icon left by an earlier check on that
                ' control.
                ErrorProvider1.SetError(ctl, "")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every combo is refilled from the data source on each call. cleaner calls this twice, so a
    ''' reset reloads all nine lists twice.
    ''' </summary>
    Private Sub loadcombos()
        Dim lsticmbo As New loadsticombos
        lsticmbo.loadcontainertypes(cboContainerType)
        lsticmbo.loadpackagetypes(cboPackageType)
        lsticmbo.loadports(cboPortOfLoading)
        lsticmbo.loadports(cboPortOfDischarge)
        lsticmbo.loadAllclients(cboConsignee)
        lsticmbo.loadAllclients(cboNotify)
        lsticmbo.loadDriverEmployees(cboDriver)
        lsticmbo.loadCarNumbers(CboCarNumber)
        lsticmbo.loademployees(cboEmployees)
    End Sub

    ''' <summary>Saves the consignee, notify party and notes of house ohid, then its single package.</summary>
    Private Sub updateHouse()
        Try
            Dim hw As New norrarix
            hw.norrarixid = ohid
            hw.billoflading = txtBillLading.Text.Trim.ToUpper
            ' The consignee comes only from clID. cboConsignee_SelectedIndexChanged sets clID when
            ' a client object is picked, so typing a name without picking one keeps the previous
            ' id.
            hw.consignee = New client(clID)
            ' Here notify is the typed cboNotify text, while saveHouse stores the selected
            ' client's name.
            hw.notify = cboNotify.Text
            hw.oceanmaster = New OceanMaster(omid)
            hw.notes = txtNotes.Text.Trim.ToUpper
            hw.container_status = "TRANSPORT"
            ' Only updates set PlaceOfDelivery. saveHouse leaves it at the constructor's value.
            hw.PlaceOfDelivery = "DIRECT"
            hw.user = New User(myuserid)
            If hw.editnorrarix Then
                lblMessage.Text = "Updating consignee successful"
                ' With several packages listed, each is edited in the package list instead.
                If lvPackage.Items.Count = 1 Then
                    ' Tag holds the package object that fillPackage stored. Changes go through
                    ' that object, so its id and other fields stay as loaded.
                    Dim pk As package = lvPackage.Items(0).Tag
                    pk.packagetype = cboPackageType.Text
                    pk.description = txtDescription.Text.Trim.ToUpper
                    ' Convert.ToInt32 rounds a Decimal half to even, so 2.5 becomes 2 and 3.5
                    ' becomes 4.
                    pk.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)
                    pk.editpackage()
                End If
            Else
                lblMessage.Text = "Updating consignee unsuccessful"
            End If
            ' The houses are reloaded whether or not the edit succeeded. The form then shows the
            ' stored values, and fillPackage runs again for a single house.
            fill_HouseListview()
            ' The message just set is shown until the next Worker tick clears it.
            Worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update house")
        End Try
    End Sub

    ''' <summary>Adds one package to house ohid from the form fields and lists the packages of the house.</summary>
    Private Sub savePackages()
        Try
            Dim pk As New package
            pk.client = _cons
            pk.norrarix = New norrarix(ohid)
            ' A blank package type is saved as "PACKAGE". IIf evaluates both branches, which is
            ' harmless here because neither has side effects.
            pk.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
            pk.description = txtDescription.Text.Trim.ToUpper
            pk.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)
            ' Every package added from this screen gets weight 1, whatever the house weight.
            pk.weight = 1
            pk.Shelf = New warehouseshelf()
            pk.MyWarehouse = New warehouse()
            pk.supplier = New shippingagent()
            ' Now.Date is today at midnight, so the time of receipt is not kept.
            pk.DateReceived = Now.Date
            Dim saved As ArrayList = pk.addpackage
            ' OrElse keeps Count from being read when addpackage returns Nothing.
            If saved Is Nothing OrElse saved.Count = 0 Then
                lblMessage.Text = "Package Save Unsuccessful"
            Else
                ' ohid becomes a String for fillPackage, which turns it back into an Integer with
                ' CInt.
                fillPackage(ohid)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the packages of house value; each row keeps its package in Tag.</summary>
    Private Sub fillPackage(ByVal value As String)
        Try
            Dim pkg As New package
            lvPackage.Items.Clear()
            ' A value that is not numeric makes CInt throw. The empty Catch then leaves lvPackage
            ' cleared, with no message.
            Dim packages As ArrayList = pkg.selectpackagebyhouseid(CInt(value))
            If packages Is Nothing Then Exit Sub
            For Each p As package In packages
                ' Columns: 0 client name, 1 type, 2 description, 3 status, 4 package id, 5 count.
                Dim lvi As New ListViewItem(p.client.name)
                With lvi.SubItems
                    .Add(p.packagetype)
                    .Add(p.description)
                    .Add(p.packagestatus)
                    .Add(p.packageid)
                    .Add(p.NoOfPkgs)
                End With
                lvi.Tag = p
                lvPackage.Items.Add(lvi)
            Next
            ' A single package fills the edit fields.
            If lvPackage.Items.Count = 1 Then
                Dim one As package = lvPackage.Items(0).Tag
                cboPackageType.Text = one.packagetype
                txtDescription.Text = one.description
                ' A count outside nudNoOfPkgs' Minimum..Maximum throws here, and the silent Catch
                ' then skips the pkgid assignment.
                nudNoOfPkgs.Value = one.NoOfPkgs
                pkgid = one.packageid
            End If
        Catch ex As Exception
        End Try
    End Sub
#Region "Form events"
    ''' <summary>
    ''' The combos are loaded before anything else, so the search fills can set their Text. The
    ''' panel starts locked, and lvResults lists today's entries.
    ''' </summary>
    Private Sub UITransportEntry_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadcombos()
        ' pnlMain.Enabled also marks an open entry, and FormClosing reads it to decide whether to
        ' ask before closing.
        pnlMain.Enabled = False
        btnDelete.Enabled = False
        dtpFrom.Value = Now.Date
        dtpTo.Value = Now.Date
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub UITransportEntry_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' An entry being added or edited is only dropped when the user agrees.
        If pnlMain.Enabled AndAlso MsgBox("Close without saving the entry?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Transport Entry") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Stopping here makes each Worker.Start a one-shot: a message stays up for a single interval.
    ''' </summary>
    Private Sub Worker_Tick(sender As Object, e As EventArgs) Handles Worker.Tick
        lblResults.Text = ""
        lblMessage.Text = ""
        Worker.Stop()
    End Sub

    ''' <summary>The button caption is the form's mode: Add leads to Save, Edit leads to Update.</summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The cases match the captions exactly, ampersand included. Any change to a caption string
        ' must be made in the same way here, in btnExit_Click and in the fill methods that set
        ' "&Edit" or "&Add".
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                ' Resetting omid and ohid keeps a new entry from being saved onto the master or
                ' house loaded earlier.
                omid = 0
                ohid = 0
                noHouse = True
                pnlMain.Enabled = True
                lvResults.Enabled = False
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                txtBillLading.Focus()
            Case "&Save"
                saveInfo()
            Case "&Edit"
                pnlMain.Enabled = True
                lvResults.Enabled = False
                btnDelete.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
            Case "&Update"
                ' updateInfo runs before UpdateWaybillInfo, and only after both does the panel
                ' lock again.
                updateInfo()
                UpdateWaybillInfo()
                pnlMain.Enabled = False
        End Select
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Cancel returns the form to search mode: the fields are reset, lists and search are
        ' enabled again and the captions are restored.
        If btnExit.Text = "&Cancel" Then
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            pnlSearch.Enabled = True
            btnDelete.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' omid = 0 means no master has been picked or loaded, so there is nothing to delete.
        If omid = 0 Then Exit Sub
        If MsgBox("Delete this transport entry?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete") = MsgBoxResult.Yes Then deleteInfo()
    End Sub

    Private Sub btnAddConsignee_Click(sender As Object, e As EventArgs) Handles btnAddConsignee.Click
        Dim nct As New AddClients
        nct.ShowDialog()
        ' The consignee list is reloaded after the dialog closes so a client just added can be
        ' picked.
        loadclients()
    End Sub

    ''' <summary>
    ''' CloseUp fires when a picker's drop-down calendar closes, so picking a date refreshes the
    ''' list without pressing Refresh.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click, dtpFrom.CloseUp, dtpTo.CloseUp
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub btnSearch1_Click(sender As Object, e As EventArgs) Handles btnSearch1.Click
        fill_Listview2()
    End Sub

    Private Sub cboConsignee_Click(sender As Object, e As EventArgs) Handles cboConsignee.Click
        ' The client list is loaded the first time the combo is clicked while empty.
        If cboConsignee.Items.Count = 0 Then loadclients()
    End Sub

    ''' <summary>
    ''' This handles both events, so one pick can run it twice. That is harmless, since it only
    ''' assigns. When nothing or a non-client item is selected, TryCast gives Nothing and the
    ''' previous clID and _cons stay.
    ''' </summary>
    Private Sub cboConsignee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedIndexChanged, cboConsignee.SelectionChangeCommitted
        Dim cl As client = TryCast(cboConsignee.SelectedItem, client)
        If cl Is Nothing Then Exit Sub
        clID = cl.clientid
        _cons = cl
    End Sub

    Private Sub cboContainerType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboContainerType.SelectionChangeCommitted
        ErrorProvider1.SetError(cboContainerType, "")
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim today As Date = Now.Date
        ' Every month range is built from monthStart. For example, "This month" ends on
        ' monthStart.AddMonths(1).AddDays(-1), so a 30-day month ends on the 30th.
        Dim monthStart As New Date(today.Year, today.Month, 1)
        Select Case cboDate.Text
            Case "Today"
                dtpFrom.Value = today : dtpTo.Value = today
            Case "Yesterday"
                dtpFrom.Value = today.AddDays(-1) : dtpTo.Value = today.AddDays(-1)
            Case "This month"
                dtpFrom.Value = monthStart : dtpTo.Value = monthStart.AddMonths(1).AddDays(-1)
            Case "Last month"
                dtpFrom.Value = monthStart.AddMonths(-1) : dtpTo.Value = monthStart.AddDays(-1)
            Case "This month to date"
                dtpFrom.Value = monthStart : dtpTo.Value = today
            Case "Next month"
                dtpFrom.Value = monthStart.AddMonths(1) : dtpTo.Value = monthStart.AddMonths(2).AddDays(-1)
            Case "Next two months"
                dtpFrom.Value = monthStart.AddMonths(1) : dtpTo.Value = monthStart.AddMonths(3).AddDays(-1)
            Case "This year"
                dtpFrom.Value = New Date(today.Year, 1, 1) : dtpTo.Value = New Date(today.Year, 12, 31)
            Case "This year to date"
                dtpFrom.Value = New Date(today.Year, 1, 1) : dtpTo.Value = today
            Case "Last year"
                dtpFrom.Value = New Date(today.Year - 1, 1, 1) : dtpTo.Value = New Date(today.Year - 1, 12, 31)
            Case "Last year to date"
                ' AddYears moves a leap day to the 28th, so the range still ends on a valid day.
                dtpFrom.Value = New Date(today.Year - 1, 1, 1) : dtpTo.Value = today.AddYears(-1)
        End Select
        ' Text matching no case leaves both pickers as they were, but the list is still refilled
        ' for that range.
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged
        ' The licence numbers offered are those of the driver picked.
        Dim lsticmbo As New loadsticombos
        ' Licence numbers are looked up by the driver's displayed name, and the list is reloaded
        ' on every selection change.
        lsticmbo.loadLicenseNo(cboLicenseNo, cboDriver.Text)
    End Sub

    Private Sub cboEmployees_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployees.SelectedIndexChanged
        Dim emp As employee = TryCast(cboEmployees.SelectedItem, employee)
        ' With no employee selected, EmpID keeps its previous value.
        If emp IsNot Nothing Then EmpID = emp.employeeid
    End Sub

    Private Sub cboPackageType_Click(sender As Object, e As EventArgs) Handles cboPackageType.Click
        If cboPackageType.Items.Count = 0 Then loadpackages()
    End Sub

    Private Sub chkbxEditDriver_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxEditDriver.CheckedChanged
        EditDriver = chkbxEditDriver.Checked
    End Sub

    Private Sub chkbxEditLicense_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxEditLicense.CheckedChanged
        EditLicense = chkbxEditLicense.Checked
    End Sub

    ''' <summary>Reloads the consignees of the master shown.</summary>
    Private Sub lblId_Click(sender As Object, e As EventArgs) Handles lblId.Click
        If omid <> 0 Then fill_HouseListview()
    End Sub

    ''' <summary>
    ''' This runs both when lblId changes and when the unit count changes. Val gives 0 for empty or
    ''' non-numeric text. For example, lblId "125" with 2 units enables the link, and 1 unit
    ''' disables it.
    ''' </summary>
    Private Sub lblId_TextChanged(sender As Object, e As EventArgs) Handles lblId.TextChanged, nudNoOfUnits.ValueChanged
        ' Containers are added only to a saved master of more than one unit.
        lnkAddContainers.Enabled = Val(lblId.Text) <> 0 And nudNoOfUnits.Value > 1
    End Sub

    Private Sub lnkAddContainers_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAddContainers.LinkClicked
        ' The containers dialog needs a saved master id, so nothing opens while omid is 0.
        If omid = 0 Then Exit Sub
        Dim addcont As New UIContainers(omid, txtBillLading.Text)
        addcont.ShowDialog()
    End Sub

    ''' <summary>Takes the bill of lading of an existing shipment for the transport.</summary>
    Private Sub lnkExistingBL_LinkClicked(sender As Object, e As EventArgs) Handles lnkExistingBL.LinkClicked
        UICurrentShipment.ShowDialog()
        ' NewBillofLading is read after the dialog closes and then cleared, so a later visit with
        ' no pick does not reuse an old value.
        If NewBillofLading = "" Then Exit Sub
        txtBillLading.Text = NewBillofLading
        NewBillofLading = ""
        vtransit = True
    End Sub

    ''' <summary>Keeps the master of the row picked, so Delete and Add Containers act on it.</summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        ' Clicking an empty area of the list leaves nothing selected.
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim row As ListViewItem = lvResults.SelectedItems(0)
        ' Tag is a waybill after the bill-of-lading and container searches, and an OceanMaster
        ' after the sailing-date fill. Any other Tag leaves omid as it was.
        If TypeOf row.Tag Is waybill Then
            omid = CType(row.Tag, waybill).oceanmaster.oceanmasterid
        ElseIf TypeOf row.Tag Is OceanMaster Then
            omid = CType(row.Tag, OceanMaster).oceanmasterid
        End If
        ' This raises lblId.TextChanged, which re-evaluates whether lnkAddContainers is enabled.
        lblId.Text = omid
    End Sub

    ''' <summary>Loads the waybills of the bill of lading picked; a single one fills the entry for editing.</summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        fill_Listview(lvResults.SelectedItems(0).Text)
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' KeyUp comes after the arrow has moved the selection, so the click handler reads the
        ' newly selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvResults_Click(sender, e)
        If e.KeyCode = Keys.Enter Then lvResults_DoubleClick(sender, e)
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        lvResults_DoubleClick(sender, e)
        ' Edit mode is entered only when the load left a single match, because only that sets the
        ' caption to "&Edit".
        If btnAdd.Text = "&Edit" Then btnAdd.PerformClick()
    End Sub

    Private Sub txtSearch_Click(sender As Object, e As EventArgs) Handles txtSearch.Click
        txtSearch.SelectAll()
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' From the fourth character on, every keystroke re-runs the bill-of-lading search.
        If txtSearch.TextLength > 3 Then fill_Listview2()
    End Sub

    Private Sub txtSearchContainerNo_Click(sender As Object, e As EventArgs) Handles txtSearchContainerNo.Click
        txtSearchContainerNo.SelectAll()
    End Sub

    Private Sub txtSearchContainerNo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearchContainerNo.KeyUp
        ' Enter searches whatever has been typed, even three characters or fewer. With longer text
        ' this repeats the search TextChanged already ran.
        If e.KeyCode = Keys.Enter Then fill_Listview3()
    End Sub

    Private Sub txtSearchContainerNo_TextChanged(sender As Object, e As EventArgs) Handles txtSearchContainerNo.TextChanged
        If txtSearchContainerNo.TextLength > 3 Then fill_Listview3()
    End Sub
#End Region
End Class
