' Keeps freight records for a bill of lading, each tied to a house and a currency, and lets the
' user add, edit and delete them. The caption of btnAdd drives the form's modes: Add opens a blank
' panel and becomes Save, while a clicked row sets Edit, which becomes Update. Saving, updating
' and deleting all build a record through fromFields. They then reload the list through
' fill_Listview, which calls freightsOf to refill cboHouse, and go back to Add mode through reset.
' The worker timer clears the status labels after each action.
Imports LansaVex
''' <summary>
''' Records the freight of a house bill of lading: amount and currency, the line's freight, the
''' commissions, prepaid or collect, date and instructions. Searching a BL number lists its freights
''' and offers its houses; house, currency and freight are required.
''' </summary>
Public Class frmFreight
    ''' <summary>
    ''' Lists the freights recorded for the BL and offers its houses in cboHouse.
    ''' </summary>
    Private Function freightsOf(ByVal value As String) As ArrayList
        ' A blank search returns an empty list before cboHouse is touched, so the house combo
        ' keeps any houses from an earlier search.
        If value.Trim = "" Then Return New ArrayList
        Dim houses As ArrayList = New norrarix().selectHouseByHseLadingCombo(value.Trim)
        cboHouse.Items.Clear()
        If houses IsNot Nothing Then
            For Each h As norrarix In houses
                cboHouse.Items.Add(h)
            Next
        End If
        ' The ValueMember name matches the property that lvResults_Click passes to selectById for
        ' this combo.
        cboHouse.DisplayMember = "billoflading"
        cboHouse.ValueMember = "norrarixid"
        ' Preselecting the first house lets the house check in checkRequired pass as soon as a
        ' search finds any house.
        If cboHouse.Items.Count > 0 Then cboHouse.SelectedIndex = 0
        Return New Freight().selectfreightbybilloflading1(value.Trim)
    End Function
    ''' <summary>
    ''' Clears the selection first, so an id that matches no item leaves the combo empty. The id
    ''' property is read late-bound by name. For example, id 7 against items with ids 3 and 7
    ''' selects the second item.
    ''' </summary>
    Private Sub selectById(ByVal cbo As ComboBox, ByVal prop As String, ByVal id As Integer)
        cbo.SelectedIndex = -1
        For Each o As Object In cbo.Items
            If CInt(CallByName(o, prop, CallType.Get)) = id Then
                cbo.SelectedItem = o
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Text that is not numeric, including empty text, gives 0. For example, "12.5" gives 12.5 and
    ''' "abc" gives 0, so a freight that passes the non-empty check can still be stored as 0.
    ''' </summary>
    Private Function amount(ByVal t As TextBox) As Decimal
        If IsNumeric(t.Text) Then Return CDec(t.Text)
        Return 0D
    End Function
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        If cboHouse.Text.Trim = "" Then
            MsgBox("Please search the BL and select the house", MsgBoxStyle.Exclamation, "Value Required")
            cboHouse.Focus()
            Return False
        End If
        If cboCurrency.Text.Trim = "" Then
            MsgBox("Please select the currency", MsgBoxStyle.Exclamation, "Value Required")
            cboCurrency.Focus()
            Return False
        End If
        If txtFreight.Text.Trim = "" Then
            MsgBox("Please enter the freight", MsgBoxStyle.Exclamation, "Value Required")
            txtFreight.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As Freight
        Dim c As New Freight(CInt(lblId.Text), amount(txtFreight), cboCurrency.SelectedItem, cboHouse.SelectedItem)
        c.LineFreight = amount(txtLineFreight)
        c.FreightCommission = amount(txtFreightCommission)
        c.freightDocumentCommission = amount(txtDocCommission)
        c.freightpayment = cboFreightPayment.Text
        ' Only the calendar date is kept; the time of day is dropped.
        c.FreightDate = dtpFreightDate.Value.Date
        c.FreightInstructions = txtInstructions.Text
        c.User = New LansaVex.User(myuserid)
        Return c
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As Freight = fromFields()

            ' When the add fails, the method exits without refreshing or resetting, so the typed
            ' fields stay on screen for another try. NewBillofLading is set only on success.
            If (c.addfreight) Then
                lblSaveResults.Text = "Save Successful"
                NewBillofLading = txtSearcher.Text
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            fill_Listview(txtSearcher.Text)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As Freight = fromFields()
            ' Unlike saveInfo, this reloads and resets whether or not the edit succeeded, so the
            ' fields are cleared after a failed update.
            If (c.editfreight) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(txtSearcher.Text)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' There is no Try here; btnDelete_Click catches anything this throws.
    ''' </summary>
    Private Sub deleteInfo()
        Dim c As Freight = fromFields()
        ' A return of 0 is treated as nothing deleted; any other value counts as success.
        If c.deletefreight = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(txtSearcher.Text)
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        ' The counter grows only for rows actually added, so if a row throws, the label shows how
        ' many rows made it into the list.
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            Dim tlist As ArrayList = freightsOf(value)
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As Freight In tlist
                Dim lv1 As New ListViewItem(c.House.oceanmaster.billoflading)
                lv1.SubItems.Add(c.House.consignee.name)
                lv1.SubItems.Add(c.freight.ToString("N2"))
                lv1.SubItems.Add(c.myfreightcurrency.currencysymbol)
                lv1.SubItems.Add(c.freightpayment)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' One row gives the singular wording, and any other count, including 0, gives the plural.
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        ' The timer clears the result labels on its first tick.
        worker.Start()
    End Sub
    Private Sub cleaner()
        cboCurrency.SelectedIndex = -1
        txtFreight.Text = ""
        txtLineFreight.Text = ""
        txtFreightCommission.Text = ""
        txtDocCommission.Text = ""
        ' The house selection is not cleared, so the last house stays chosen for the next entry.
        cboFreightPayment.Text = "PREPAID"
        dtpFreightDate.Value = Now.Date
        txtInstructions.Text = ""
        lblId.Text = "0"
    End Sub
    ''' <summary>
    ''' Besides clearing the fields, this locks the panel, turns delete off and turns searching back
    ''' on.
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
        ' The cases include the "&" mnemonic marker, so they must match the captions set elsewhere
        ' exactly.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                cboHouse.Focus()
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                cboHouse.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Only the caption "E&xit" closes the form; any other caption, such as "&Cancel", just
        ' resets.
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
        ' Click can fire with nothing selected, so the handler leaves before reading the first
        ' selected row.
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        ' The Tag holds the Freight object that fill_Listview stored for this row.
        Dim c As Freight = lvResults.SelectedItems(0).Tag
        selectById(cboHouse, "norrarixid", c.House.norrarixid)
        selectById(cboCurrency, "freightcurrencyid", c.myfreightcurrency.freightcurrencyid)
        txtFreight.Text = c.freight.ToString
        txtLineFreight.Text = c.LineFreight.ToString
        txtFreightCommission.Text = c.FreightCommission.ToString
        txtDocCommission.Text = c.freightDocumentCommission.ToString
        cboFreightPayment.Text = c.freightpayment
        txtInstructions.Text = c.FreightInstructions
        lblId.Text = c.freightid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' This sets Edit mode without unlocking the panel; pressing Edit unlocks it and then
        ' Update saves.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter runs the same search as the load button.
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    ''' <summary>
    ''' The timer stops itself here, so it clears the labels once for each Start.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub frmFreight_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cb As New loadsticombos
        ' Currencies are loaded before the list. The blank search then shows "0 Records Found"
        ' until the timer clears it.
        cb.loadfreightcurrencies(cboCurrency)
        fill_Listview("")

    End Sub

End Class
