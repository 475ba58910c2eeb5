Imports LansaVex
''' <summary>
''' Quick entry of a new bill of lading / job: the BL number, direction, job type, consignee and a
''' short package description are saved as a new master with its house in one step, and the job
''' number given to it is shown. The saved BL is left in NewBillofLading for the calling form. The
''' list shows the masters found for a searched BL number, and the entries saved here.
''' </summary>
Public Class NewEntry
    Private estimate As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' pEstimate marks the new BL as one entered for an estimate.
    ''' </summary>
    Public Sub New(ByVal pEstimate As Boolean)
        InitializeComponent()
        estimate = pEstimate
    End Sub
    Private Sub NewEntry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cb As New loadsticombos
        cb.loadclients(cboConsignee)
        cb.loadpackagetypes(cboPackageType)
        txtJobNumber.ReadOnly = True
        cleaner()
    End Sub
    Private Sub cleaner()
        txtBillLading.Text = ""
        cboDirection.Text = "Import"
        cboJobType.Text = "CONSOLIDATION"
        cboConsignee.SelectedIndex = -1
        txtDescription.Text = ""
        cboPackageType.Text = ""
        nudNoOfPkgs.Value = 1
        txtClientBLReference.Text = ""
    End Sub
    Private Sub saveInfo()
        If txtBillLading.Text.Trim = "" Then
            MsgBox("Please enter the bill of lading", MsgBoxStyle.Exclamation, "Value Required")
            txtBillLading.Focus()
            Exit Sub
        End If
        If cboConsignee.SelectedItem Is Nothing Then
            MsgBox("Please select Consignee", MsgBoxStyle.Exclamation, "Value Required")
            cboConsignee.Focus()
            Exit Sub
        End If
        Try
            ' As in the package quick form, the master gets the placeholder line, vessel, agent
            ' and ports with id 1; they are set on the full BL form later.
            Dim om As New OceanMaster
            om.billoflading = txtBillLading.Text.Trim.ToUpper
            om.direction = cboDirection.Text
            om.JobType = cboJobType.Text
            om.EstimateBL = estimate
            om.DeclarationNumber = ""
            om.containernumber = om.billoflading
            om.portofdischarge = New port(1)
            om.portofloading = New port(1)
            om.shippingline = New shippingline(1)
            om.mastervessel = New vessel(1)
            om.forwardingagent = New shippingagent(1)
            om.user = New LansaVex.User(myuserid)
            Dim cl As client = cboConsignee.SelectedItem
            Dim saved As OceanMaster = om.addoceanmaster(cl.clientid, cboConsignee.Text, txtDescription.Text, IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text), CInt(nudNoOfPkgs.Value), 1, 1, "", txtClientBLReference.Text)
            If saved Is Nothing Then
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            NewBillofLading = saved.billoflading
            txtJobNumber.Text = saved.JobNumber
            Dim lv1 As New ListViewItem(saved.billoflading)
            lv1.SubItems.Add(saved.JobNumber)
            lv1.SubItems.Add(om.direction)
            lv1.SubItems.Add(cboConsignee.Text)
            lvResults.Items.Insert(0, lv1)
            lblSaveResults.Text = "Save Successful"
            worker.Start()
            cleaner()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly, "Save Master at Quick Form")
        End Try
    End Sub
    ''' <summary>
    ''' Lists the masters whose bill of lading matches the search text.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            Dim tlist As ArrayList = New OceanMaster().selectmasterbybillofladingAll(value)
            If tlist Is Nothing Then tlist = New ArrayList
            For Each m As OceanMaster In tlist
                Dim lv1 As New ListViewItem(m.billoflading)
                lv1.SubItems.Add(m.JobNumber)
                lv1.SubItems.Add(m.direction)
                lv1.SubItems.Add(m.JobType)
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        saveInfo()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        If txtSearcher.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter the BL number to search"
            worker.Start()
        Else
            fill_Listview(txtSearcher.Text.Trim)
        End If
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
End Class
