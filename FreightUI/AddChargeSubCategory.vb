' Manages charge subcategories on a Windows form: the user searches records into a list view,
' picks one to edit or delete, or adds a new one under a category chosen from a combo box. The
' caption of btnAdd acts as the form's mode, moving from Add to Save or from Edit to Update, and
' btnAdd_Click dispatches on it, while btnExit shows Exit or Cancel. Save, update and delete build
' a ChargeSubCategory from the panel's controls, call its data methods, then reset the controls to
' Add mode. The worker timer blanks both status labels on its next tick, so each result message
' shows only briefly.
Imports LansaVex
Public Class AddChargeSubCategory

    ''' <summary>
    ''' Sets or clears an error marker beside each of the two required inputs; the empty string
    ''' removes a marker, so markers from an earlier attempt go away once the field is filled.
    ''' </summary>
    Private Sub myerrors()
        If cboChargeCategory.Text = "" Then
            Me.ErrorProvider1.SetError(Me.cboChargeCategory, "Please select a make")
        Else
            Me.ErrorProvider1.SetError(Me.cboChargeCategory, "")
        End If

        If txtChargeSubCategory.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtChargeSubCategory, "Please enter model name")
        Else
            Me.ErrorProvider1.SetError(Me.txtChargeSubCategory, "")
        End If
    End Sub

    ''' <summary>
    ''' Validates, then inserts a new subcategory linked to the category selected in the combo. On
    ''' failure it returns early and keeps the typed values and Save mode so the user can retry; on
    ''' success it clears the inputs and returns to Add mode.
    ''' </summary>
    Private Sub saveInfo()

        Dim result As Boolean
        myerrors()
        If cboChargeCategory.Text = "" Or txtChargeSubCategory.Text = "" Then
            lblsaveresults.Text = "Select make and model"
        Else
            Dim chargecat As New ChargeSubCategory
            ' Only the id of the selected item is carried into a new ChargeCategory, so this line
            ' depends on an item picked from the combo list, not on its text.
            Dim chargeSubCategory As New ChargeCategory(CType(cboChargeCategory.SelectedItem, ChargeCategory).ChargeCategoryid)

            chargecat.name = txtChargeSubCategory.Text
            chargecat.ChargeCategory = chargeSubCategory
            result = chargecat.addChargeSubCategory()

            If result = False Then
                lblsaveresults.Text = "Save Unsuccessful"
                Exit Sub
            End If

            lblsaveresults.Text = "Save Successful"

            ' Starts the timer that clears the result message on its next tick.
            worker.Start()

            cleaner()

            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"

        End If
    End Sub

    Private Sub cleaner()
        txtChargeSubCategory.Text = ""
        cboChargeCategory.Text = ""
        cboChargeCategory.Text = ""

    End Sub

    ''' <summary>
    ''' Edits the record whose id lvResults_click put into lblId. Unlike saveInfo, it resets the
    ''' form whether or not the edit succeeded, and when the edit fails lblsaveresults is left
    ''' unchanged.
    ''' </summary>
    Private Sub updateInfo()
        myerrors()
        If cboChargeCategory.Text = "" Or txtChargeSubCategory.Text = "" Then
            lblsaveresults.Text = "Select make and model"
        Else
            Dim result As Boolean

            Dim chargeSubCategory As New ChargeSubCategory
            Dim chargecat As New ChargeCategory(CType(cboChargeCategory.SelectedItem, ChargeCategory).ChargeCategoryid)

            chargeSubCategory.ChargeSubCategoryId = lblId.Text

            chargeSubCategory.name = txtChargeSubCategory.Text
            chargeSubCategory.ChargeCategory = chargecat

            result = chargeSubCategory.editChargeSubCategory()

            If result = True Then
                lblsaveresults.Text = "Update Successful"
            End If

            txtsearch.Enabled = True
            lvResults.Enabled = True
            worker.Start()

            cleaner()

            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Deletes the record whose id lvResults_click stored in lblId; a result of zero is shown as
    ''' failure and any other value as success.
    ''' </summary>
    Private Sub deleteInfo()
        Dim chargeCat As New ChargeSubCategory
        chargeCat.ChargeSubCategoryId = lblId.Text

        Dim delResult As Integer = chargeCat.deleteChargeSubCategory

        If delResult = 0 Then
            lblsaveresults.Text = "Delete Unsuccessful"
        Else
            lblsaveresults.Text = "Delete Successful"
        End If

        txtsearch.Enabled = True
        lvResults.Enabled = True
        cleaner()
        pnlmain.Enabled = False

        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining records stay listed.
        fill_Listview(txtsearch.Text)
    End Sub


    ''' <summary>
    ''' Reloads the list view with the subcategories matching value and shows the count. An empty
    ''' value becomes a single space before the search. Each row holds the name, the category id and
    ''' the subcategory id, with the object itself in Tag.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        Dim subCategories As ArrayList
        Dim subCategory As New ChargeSubCategory
        lvResults.Items.Clear()
        If value = "" Then
            value = " "
        Else
            value = value
        End If


        subCategories = subCategory.searchChargeSubCategory(value)

        ' For Each reuses subCategory as the loop variable, so the instance created above only
        ' serves to run the search.
        For Each subCategory In subCategories

            Dim item As New ListViewItem(subCategory.name.ToString)
            item.SubItems.Add(CType(subCategory.ChargeCategory.ChargeCategoryid, String))
            item.SubItems.Add(subCategory.ChargeSubCategoryId.ToString)
            item.Tag = subCategory
            lvResults.Items.Add(item)
            i += 1
        Next
        ' Picks singular or plural: 1 gives "1 Record Found", while 0 or 3 give "0 Records Found"
        ' or "3 Records Found".
        If i = 1 Then
            lblresults.Text = CType(1, String) & " Record Found"
        Else
            lblresults.Text = CType(i, String) & " Records Found"
        End If

        ' The timer also clears lblresults, so the count disappears after one tick.
        worker.Start()
    End Sub

    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fill_Listview(txtsearch.Text)
    End Sub

    ''' <summary>
    ''' The current caption is the form's state. Add and Edit open the panel and lock the list and
    ''' search box so the selection cannot change during entry; Update and Save run the matching
    ''' write.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                txtChargeSubCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
                lblsaveresults.Text = ""
            Case "&Edit"
                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                txtChargeSubCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                If txtChargeSubCategory.Text = " " Or cboChargeCategory.Text = " " Then
                    MessageBox.Show(" All ChargeSubCategory Details Must Be Filled")
                End If
                saveInfo()
                ' saveInfo sets the caption back to Add only after a successful insert, so this
                ' test tells success from failure.
                If btnAdd.Text = "&Add" Then
                    txtsearch.Enabled = True
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' One tick clears both labels and stops the timer, so each Start gives a single delayed clear.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()

            worker.Start()

        End If
    End Sub


    ''' <summary>
    ''' Filling the panel from the clicked row switches to Edit mode and enables Delete. With no row
    ''' selected, SelectedItems(0) throws and the empty Catch leaves the form as it was.
    ''' </summary>
    Private Sub lvResults_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        'This Code handles the click event
        'The event is fired when the user clicks on the listview
        'After a click this code displays the info in the respective textbox
        Try
            Dim item As ListViewItem = lvResults.SelectedItems(0)
            txtChargeSubCategory.Text = item.Text
            ' The subitem positions come from fill_Listview: 1 is the category id and 2 is the
            ' subcategory id. The two methods must keep the same order. The combo lists category
            ' names, so its item is picked by the id.
            cboChargeCategory.SelectedItem = cboChargeCategory.Items.Cast(Of ChargeCategory).FirstOrDefault(Function(c) c.ChargeCategoryid = CType(item.SubItems(1).Text, Integer))
            lblId.Text = item.SubItems(2).Text

            item = Nothing
            pnlmain.Enabled = True
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The Exit caption means no entry is in progress, so the form closes; Cancel discards the
        ' panel inputs and restores Add mode with the search box and list enabled.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                'clean controls
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtsearch.Enabled = True
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' saveInfo, updateInfo and lvResults_click cast the combo items to ChargeCategory.
    ''' </summary>
    Private Sub AddChargeSubCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Here i add items to the combo boxes before the form loads
        Dim reg As New loadsticombos
        reg.LoadChargeCategory(cboChargeCategory)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' An empty search is refused here; the single-space fallback in fill_Listview is reached
        ' from btnLoadAll_Click or deleteInfo.
        If txtsearch.Text = "" Then
            MsgBox("Enter model to search", MsgBoxStyle.Information, "")
        Else
            fill_Listview(txtsearch.Text)
        End If

    End Sub
End Class
