' Maintains carrier vessel records through one form, where the btnAdd caption acts as the mode.
' Add clears and unlocks the fields, and Edit unlocks a row already loaded from the list. Save or
' Update writes the record and returns to the locked list view through reset. The constructor
' arguments are kept in fields, which Load and cleaner read. The hidden lblId carries the record
' id from a list click to fromFields, and the worker timer clears the status labels after each
' action.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes vessels (flights and trucks for air and road carriers). A vessel
''' belongs to a shipping line; name and line are required. A saved name is left in NewBillofLading.
''' </summary>
Public Class AddVessel
    ''' <summary>
    ''' Default when no type is given; any value other than Airline or Road loads shipping lines.
    ''' </summary>
    Private carrierType As String = "Shipline"
    Private vesselName As String = ""
    Private shiplineName As String = ""
    Private vesselID As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' ptype picks the carriers offered (Shipline, Airline or Road); pvessel is searched for when the
    ''' form opens and pshipline is the line a new vessel gets.
    ''' </summary>
    Public Sub New(ByVal ptype As String, ByVal pvessel As String, ByVal pshipline As String)
        InitializeComponent()
        ' ProperCase turns "AIRLINE" or "airline" into "Airline", matching the cases in
        ' loadShippingLines; an empty ptype keeps Shipline.
        If ptype <> "" Then carrierType = StrConv(ptype, VbStrConv.ProperCase)
        vesselName = pvessel
        ' Reapplied by cleaner every time the fields are cleared, so each new record starts on
        ' this line.
        shiplineName = pshipline
    End Sub
    ''' <summary>
    ''' Opens on one vessel, shown ready to edit; 0 opens the plain list.
    ''' </summary>
    Public Sub New(ByVal pvesselID As Integer)
        InitializeComponent()
        ' Read only at Load; the other constructors leave it at 0.
        vesselID = pvesselID
    End Sub
    ''' <summary>
    ''' Fills the carrier list with shipping lines, airlines or road carriers, by carrierType.
    ''' </summary>
    Private Sub loadShippingLines()
        Dim sl As New shippingline
        Dim lines As ArrayList
        Select Case carrierType
            Case "Airline"
                lines = sl.selectAirline(myuserid)
            Case "Road"
                lines = sl.selectTruckCompanies(myuserid)
            Case Else
                lines = sl.selectshippingline(myuserid)
        End Select
        ' The list is cleared first so a reload never duplicates entries; a Nothing result leaves
        ' it empty.
        cboShippingLine.Items.Clear()
        If lines IsNot Nothing Then
            For Each l As shippingline In lines
                cboShippingLine.Items.Add(l)
            Next
        End If
        ' The shown text is the carrier name, which checkRequired and selectShippingLine compare
        ' against.
        cboShippingLine.DisplayMember = "name"
        cboShippingLine.ValueMember = "shippinglineid"
    End Sub
    ''' <summary>
    ''' Selects the carrier with the given name in cboShippingLine, if it is listed.
    ''' </summary>
    Private Sub selectShippingLine(ByVal lineName As String)
        For Each l As shippingline In cboShippingLine.Items
            ' Case and surrounding spaces are ignored, so " Blue Line " matches "BLUE LINE".
            If l.name.Trim.ToUpper = lineName.Trim.ToUpper Then
                cboShippingLine.SelectedItem = l
                Exit Sub
            End If
        Next
        ' With no match the previous carrier is not kept, so fromFields then finds no selection.
        cboShippingLine.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the vessel name", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Return False
        End If
        If cboShippingLine.Text.Trim = "" Then
            MsgBox("Please select the shipping line", MsgBoxStyle.Exclamation, "Value Required")
            cboShippingLine.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As vessel
        Dim line As shippingline = cboShippingLine.SelectedItem
        ' A record with no selected carrier gets a line with id 0 instead of Nothing.
        If line Is Nothing Then line = New shippingline(0)
        ' The name is trimmed and upper-cased, so " ms star " is stored as "MS STAR"; the other
        ' fields go in as typed.
        Return New vessel(CInt(lblId.Text), txtname.Text.Trim.ToUpper, line, txtCallSign.Text, txtHomePort.Text, txtVesselType.Text, txtOwner.Text, txtISPSLevel.Text)
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As vessel = fromFields()

            If (c.addvessel) Then
                lblSaveResults.Text = "Save Successful"
                ' Only the add path stores the saved name here; update and delete leave it
                ' unchanged.
                NewBillofLading = c.name.ToUpper
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                ' On failure the fields stay filled and the button still reads Save, so the user
                ' can retry; the timer only clears the label.
                worker.Start()
                Exit Sub
            End If
            ' The list is searched again by the saved name so the new row shows.
            fill_Listview(c.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As vessel = fromFields()
            If (c.editvessel) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' Unlike saveInfo, the list is refreshed and the form reset whether or not the update
            ' succeeded.
            fill_Listview(c.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        ' The whole record is rebuilt from the fields; exceptions from here reach the handler in
        ' btnDelete_Click.
        Dim c As vessel = fromFields()
        If c.deletevessel = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        ' One space searches with a blank term, as Load does for an empty name.
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        ' The count grows inside the loop, so the label counts only rows added before any
        ' exception.
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            ' IIf turns an empty or blank value into one space; other values are passed untrimmed.
            Dim tlist As ArrayList = New vessel().searchvessel(IIf(value.Trim = "", " ", value))
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As vessel In tlist
                Dim lv1 As New ListViewItem(c.name)
                lv1.SubItems.Add(c.shippingline.name)
                lv1.SubItems.Add(c.CallSign)
                ' The Tag holds the whole record so lvResults_Click can fill every field without
                ' another query.
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' A count of 1 gives "1 Record Found"; 0 or 3 give "0 Records Found" or "3 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        selectShippingLine(shiplineName)
        txtCallSign.Text = ""
        txtHomePort.Text = ""
        txtVesselType.Text = ""
        txtOwner.Text = ""
        txtISPSLevel.Text = ""
        ' lblId at 0 marks the next save as a new record; fromFields reads it with CInt.
        lblId.Text = "0"
    End Sub
    ''' <summary>
    ''' Returns to browse mode: fields cleared and locked, captions back to Add and Exit, list and
    ''' search usable again, delete off until a row is clicked.
    ''' </summary>
    Private Sub reset()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Each Case must match the captions set here, in reset and in lvResults_Click exactly,
        ' including the & access key.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            ' A list click already filled the fields, so they are not cleared here; search and
            ' Load All stay enabled, unlike in Add.
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' In Add or Edit mode the button reads Cancel and only resets, discarding typed changes.
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        ' Tag is set in fill_Listview and in Load, in both cases to a vessel.
        Dim c As vessel = lvResults.SelectedItems(0).Tag
        txtname.Text = c.name
        selectShippingLine(c.shippingline.name)
        txtCallSign.Text = c.CallSign
        txtHomePort.Text = c.HomePort
        txtVesselType.Text = c.VesselType
        txtOwner.Text = c.Owner
        txtISPSLevel.Text = c.ISPSLevel
        lblId.Text = c.vesselid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' The timer stops after one tick, so each Start clears the labels once.
        worker.Stop()
    End Sub
    Private Sub AddVessel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadShippingLines()
        txtSearcher.Text = vesselName
        ' The name search runs first; for a positive id its rows are then replaced, so the id
        ' decides what is shown.
        fill_Listview(IIf(vesselName = "", " ", vesselName))
        If vesselID > 0 Then
            Dim one As ArrayList = New vessel(vesselID).selectvesselByID()
            If one IsNot Nothing AndAlso one.Count > 0 Then
                Dim c As vessel = one(0)
                lvResults.Items.Clear()
                Dim lv1 As New ListViewItem(c.name)
                lv1.SubItems.Add(c.shippingline.name)
                lv1.SubItems.Add(c.CallSign)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                lv1.Selected = True
                ' The click handler is called directly so the record fills the fields and the form
                ' enters Edit mode as if the row were clicked.
                lvResults_Click(lvResults, EventArgs.Empty)
            End If
        End If
    End Sub

End Class
