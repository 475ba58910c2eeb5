Imports LansaVex

Public Class UIAddProducts

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Set only by the constructor that takes a flag; when True, a successful save closes the form.
    ''' </summary>
    Private closeForm As Boolean = False

    ''' <summary>
    ''' Passing True also sets ModMain.transType to "Product".
    ''' </summary>
    Public Sub New(ByVal pr As Boolean)
        InitializeComponent()
        If pr = True Then
            ModMain.transType = "Product"
            closeForm = True
        End If
    End Sub

    ''' <summary>
    ''' An empty name shows a message that the worker timer clears on its next tick, and flags the
    ''' box with the ErrorProvider; otherwise the name is saved in upper case and also copied to
    ''' ModMain.nameTrans.
    ''' </summary>
    Private Sub saveInfo()
        If txtProduct.Text = "" Then
            lblSaveResults.Text = "Please enter product"
            worker.Start()
            ErrorProvider1.SetError(txtProduct, "Please enter product")
        Else
            ErrorProvider1.SetError(txtProduct, "")
            Dim addprod As New productold(0, "", "")
            addprod.name = txtProduct.Text.ToUpper
            ModMain.nameTrans = txtProduct.Text.ToUpper
            If addprod.addproduct() = True Then
                lblSaveResults.Text = "Save Successful"
                ' Close does not end this method, so the list reload and the reset below still
                ' run.
                If closeForm Then Close()
                select_product()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                ' Returning here leaves the panel enabled and the button caption unchanged, so the
                ' user can correct the entry and try again.
                Return
            End If
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the list from selectproduct, with the id in the first column and the name in the
    ''' second. The counter picks the label wording: 1 row gives "1 Record Found", 0 rows give "0
    ''' Records Found". Any exception is swallowed, so the list may stay empty.
    ''' </summary>
    Private Sub select_product()
        Try
            Dim counter As Integer = 0
            Dim cls As New productold(0, "", "")
            lvResults.Items.Clear()
            Dim results As ArrayList = cls.selectproduct()
            For Each pr As productold In results
                Dim lvit As New ListViewItem(CStr(pr.productid))
                lvit.SubItems.Add(pr.name)
                lvResults.Items.Add(lvit)
                counter += 1
            Next
            If (counter = 1) Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counter & " Records Found"
            End If
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The id comes from lblId, which lvResults_Click fills from the selected row; the name is
    ''' stored as typed, without the upper-casing that saveInfo applies.
    ''' </summary>
    Private Sub updateInfo()
        Dim editprod As New productold(0, "", "")
        If txtProduct.Text = "" Then
            lblSaveResults.Text = "Please enter product"
            worker.Start()
            ErrorProvider1.SetError(txtProduct, "Please enter product")
            Return
        End If
        ErrorProvider1.SetError(txtProduct, "")
        editprod.productid = CInt(lblId.Text)
        editprod.name = txtProduct.Text
        If editprod.editproduct = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub deleteInfo()
        Dim delprod As New productold(0, "", "")
        delprod.productid = CInt(lblId.Text)
        ' Only a return value of 1 counts as success; any other value leaves the status label as
        ' it was.
        If delprod.deleteproduct() = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining products stay listed.
        select_product()
    End Sub

    Private Sub cleaner()
        txtProduct.Text = ""
    End Sub
    ''' <summary>
    ''' The button caption acts as the form's mode. Add and Edit open the panel and lock the list,
    ''' Save and Update commit the entry. The captions, including the &amp; mnemonics, must match
    ''' exactly or no case runs. The list is reloaded after every click.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtProduct.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtProduct.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        select_product()
    End Sub

    ''' <summary>
    ''' Each status message stays visible for one timer interval, because the timer stops after
    ''' clearing both labels.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The caption "E&xit" closes the form; any other caption makes the button act as Cancel
        ' and restores browse mode.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Return
        End Select
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        lvResults.Enabled = True
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Stops at its first tick and does nothing else.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no row is selected, and the empty Catch ignores it.
            Dim lvit As ListViewItem = lvResults.SelectedItems(0)
            lblId.Text = lvit.Text
            txtProduct.Text = lvit.SubItems(1).Text
            lvit = Nothing
            ' Delete is enabled only for the "Admin" user group.
            If UserGroup = "Admin" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Skips the Edit step and goes straight to Update mode for the row that is already selected.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtProduct.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    ''' <summary>
    ''' The form opens ready for a new entry, in Save mode with the panel enabled.
    ''' </summary>
    Private Sub UIproduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_product()
            btnAdd.Text = "&Save"
            pnlMain.Enabled = True
            txtProduct.Focus()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' PerformClick has no effect while btnDelete is disabled, so the Delete key only works
            ' when delete is allowed.
            btnDelete.PerformClick()
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then 'check for up & down arrow keys
            ' An arrow key has already moved the selection, so reusing the click handler loads the
            ' newly selected row into the fields.
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_product()
        Catch ex As Exception

        End Try
    End Sub
End Class
