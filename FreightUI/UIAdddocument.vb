''' <summary>
''' Documents (scans/files) of a house bill of lading: find the house by its BL, then add, edit or delete its documents.
''' </summary>
Public Class UIAdddocument
    Private houseBL As String = ""
    ''' <summary>
    ''' The bytes of the file browsed for (or of the row clicked), stored as the document image.
    ''' </summary>
    Private docBytes As Byte() = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form on the documents of one house BL.
    ''' </summary>
    Public Sub New(ByVal pHouseBL As String)
        InitializeComponent()
        ' A Nothing argument becomes "", so the Load handler's check against "" skips the house
        ' lookup and the form opens with no house selected.
        houseBL = If(pHouseBL, "")
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Async Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.housedocument = New LansaVex.housedocument
            ' When no house is selected the method leaves before the count label is set, so the
            ' list is empty but lblResults keeps its earlier text.
            If cboHouse.SelectedIndex < 0 Then Exit Sub
            ' The selected house's norrarixid picks its documents. The call is awaited, so the
            ' rows are added when it completes, after the caller has already moved on.
            Dim docs As ArrayList = Await obj.selecthousedocument(CType(cboHouse.SelectedItem, LansaVex.norrarix).norrarixid)
            ' A Nothing result is treated as no documents, which gives "0 Records Found".
            If docs Is Nothing Then docs = New ArrayList
            For Each r As LansaVex.housedocument In docs
                ' Appending "" turns a Nothing field into an empty string, so every cell gets
                ' text.
                Dim lvitem As New ListViewItem(CStr(r.docname) & "")
                lvitem.SubItems.Add(CStr(r.doctype) & "")
                lvitem.SubItems.Add(CStr(r.docnumber) & "")
                lvitem.SubItems.Add(CStr(r.docdate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.docdescription) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' One record gets the singular wording.
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        ' btnSave_Click reads "0" in lblId as a new record, so clearing the id makes the next save
        ' insert rather than update.
        lblId.Text = "0"
        txtDocName.Text = ""
        txtDocNumber.Text = ""
        txtDescription.Text = ""
        txtFile.Text = ""
        dtpDocDate.Value = Today
        ' The bytes are cleared together with txtFile, so a new record can't be saved until a file
        ' is browsed for again.
        docBytes = Nothing
        ' Delete stays off until a row is clicked, because showRow is what enables it.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in order (house, type, name, file), and the first one that fails
            ' stops the save and focuses its field.
            If cboHouse.SelectedIndex < 0 Then
                MsgBox("Please find the house BL first", MsgBoxStyle.Exclamation)
                cboHouse.Focus()
                Exit Sub
            End If
            If cboDocType.SelectedIndex < 0 Then
                MsgBox("Please select the document type", MsgBoxStyle.Exclamation)
                cboDocType.Focus()
                Exit Sub
            End If
            If txtDocName.Text.Trim = "" Then
                MsgBox("Please enter the document name", MsgBoxStyle.Exclamation)
                txtDocName.Focus()
                Exit Sub
            End If
            If txtFile.Text.Trim = "" Then
                MsgBox("Please browse for the document file", MsgBoxStyle.Exclamation)
                txtFile.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.housedocument = New LansaVex.housedocument
            obj.docid = CInt(lblId.Text)
            obj.house = CType(cboHouse.SelectedItem, LansaVex.norrarix)
            ' The type is saved as the combo's shown text, which is the selected type's name
            ' because DisplayMember is "name".
            obj.doctype = cboDocType.Text
            obj.docname = txtDocName.Text
            obj.docnumber = txtDocNumber.Text
            ' .Date drops the time, so only the calendar day is stored.
            obj.docdate = dtpDocDate.Value.Date
            obj.docdescription = txtDescription.Text
            obj.user = New LansaVex.User(myuserid)
            ' For an edit with no new browse, docBytes still holds the clicked row's own image
            ' from showRow, so the stored file is written back unchanged.
            obj.docimage = docBytes
            ' txtFile is a full path after Browse, or docname plus the stored extension after a
            ' row click. For example "C:\scan\bl.pdf" gives ".pdf".
            obj.DocFileExtension = IO.Path.GetExtension(txtFile.Text)
            Dim ok As Boolean
            ' An add counts as a success when it returns anything other than Nothing. An edit
            ' reports success as a Boolean.
            If lblId.Text = "0" Then
                ok = obj.addhousedocument() IsNot Nothing
            Else
                ok = obj.edithousedocument()
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' cleaner runs first, so the form is back in new-record mode while the list
                ' reloads.
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                ' Tag holds the object that loadList read, so the delete acts on the record as it
                ' was listed, not on the edited fields.
                Dim obj As LansaVex.housedocument = CType(lvResults.SelectedItems(0).Tag, LansaVex.housedocument)
                ' Any non-zero return counts as deleted, and 0 reports a failure.
                If obj.delete() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' A click on empty space leaves the fields unchanged.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.housedocument = CType(lvResults.SelectedItems(0).Tag, LansaVex.housedocument)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.housedocument)
        ' Putting the row's id in lblId switches Save from add to edit.
        lblId.Text = CStr(r.docid)
        cboDocType.Text = r.doctype
        txtDocName.Text = r.docname
        txtDocNumber.Text = r.docnumber
        ' An unset date (Date.MinValue) is earlier than the picker allows, so in that case the
        ' picker keeps its current date.
        If r.docdate > Date.MinValue Then dtpDocDate.Value = r.docdate
        txtDescription.Text = r.docdescription
        ' TryCast gives Nothing when docimage isn't a byte array, and docBytes is then left empty.
        docBytes = TryCast(r.docimage, Byte())
        ' This is a display name, not a path, but it passes Save's file check and keeps the
        ' extension. For example "invoice" & ".pdf" gives ".pdf" back on save.
        txtFile.Text = r.docname & r.DocFileExtension
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' The first match is tried on the item's display text, as formatted through the combo's
        ' DisplayMember.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' When the text finds no match and a ValueMember is set, items are compared by that
        ' property's value as strings.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' The loop doesn't stop at a match, so when values repeat the last matching
                    ' index wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matches, the current selection is left as it is.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIAdddocument_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The types are read once per load. DisplayMember "name" makes each type show by its
            ' name, which is the text Save stores.
            cboDocType.Items.AddRange(New LansaVex.housedocumenttype().selectHousedocumenttype().ToArray())
            cboDocType.DisplayMember = "name"
            txtBL.Text = houseBL
            ' When a BL was passed in, the house lookup runs before the fields are cleared and the
            ' list is loaded.
            If houseBL <> "" Then findHouse()
            ' Clearing after the lookup opens the form in new-record mode with the found house's
            ' documents listed.
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub findHouse()
        Try
            Dim cb As New loadsticombos
            cb.loadNorrarixCombo(cboHouse, txtBL.Text.Trim)
            cboHouse.DisplayMember = "billoflading"
            ' Selecting the first house raises SelectedIndexChanged, which clears the fields and
            ' lists its documents before loadList runs again below.
            If cboHouse.Items.Count > 0 Then cboHouse.SelectedIndex = 0
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' An empty or blank BL is rejected before any lookup.
        If txtBL.Text.Trim = "" Then
            MsgBox("Please enter the house BL", MsgBoxStyle.Exclamation)
            txtBL.Focus()
            Exit Sub
        End If
        findHouse()
    End Sub

    Private Sub cboHouse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHouse.SelectedIndexChanged
        ' Changing the house resets the fields, so a row clicked under the previous house can't be
        ' saved as an edit under the new one.
        cleaner()
        loadList()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            Using dlg As New OpenFileDialog
                If dlg.ShowDialog() = DialogResult.OK Then
                    ' The whole file is read into memory. If the read fails, the catch shows the
                    ' error and the earlier bytes and path stay as they were.
                    docBytes = IO.File.ReadAllBytes(dlg.FileName)
                    txtFile.Text = dlg.FileName
                    ' A name already typed is kept. Otherwise the file name without its extension
                    ' fills it, so "C:\scan\bl.pdf" gives "bl".
                    If txtDocName.Text = "" Then txtDocName.Text = IO.Path.GetFileNameWithoutExtension(dlg.FileName)
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
