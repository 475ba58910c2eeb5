' A form for adding, editing and deleting supplier records and for managing each supplier's
' contact people. The captions of btnAdd and btnExit act as its mode state. "&Add" or "&Edit" only
' unlock the entry panel and switch the caption to "&Save" or "&Update"; those captions then run
' saveInfo or updateInfo. Selecting a supplier in lvResults copies it into the fields and fills
' lvContacts. Clicking a contact stores its details in fields that btnContact hands to
' AddContacts. Each operation starts the worker timer, which later clears the status labels.
Imports LansaVex
Public Class AddSuppliers
    Dim auser As New User(myuserid)
    Dim _oldname As String
    ''' <summary>
    ''' Set only by the clientID constructor; btnContact_Click uses it as the supplier id when lblId
    ''' holds no positive number.
    ''' </summary>
    Dim clID As Integer
    ''' <summary>
    ''' contactID, contName, contPosition and contNumber are filled from the clicked contact row by
    ''' lvContacts_Click and passed to AddContacts when btnContact is in edit mode.
    ''' </summary>
    Dim contactID As Integer
    Dim contName As String
    Dim contNumber As String
    Dim contPosition As String
    Dim showDoc As Boolean
    Dim wht As Boolean = False
    ''' <summary>
    ''' When True, saveInfo closes the form after the first successful save.
    ''' </summary>
    Dim closeForm As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(type As String)
        InitializeComponent()
        cboSupplierType.Text = type
    End Sub

    Public Sub New(clientID As Integer)
        InitializeComponent()
        clID = clientID
    End Sub
    ''' <summary>
    ''' A False argument leaves closeForm off and transType untouched.
    ''' </summary>
    Public Sub New(pr As Boolean)
        InitializeComponent()
        If pr Then
            transType = "Customer"
            closeForm = True
        End If
    End Sub
    '// Insertion of Information Passed on By Caller
    Private Sub saveInfo()
        Try
            myerrors()
            ' The same five fields that myerrors marks are required here; fax and email may be
            ' empty. Starting the worker makes the message disappear on the next tick.
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then
                lblSaveResults.Text = "Value required" : worker.Start() : Exit Sub
            End If
            Dim ct As New LansaVex.supplier()

            ' Only name and address are stored in upper case on insert; city and the other fields
            ' keep their typed case.
            ct.name = txtname.Text.ToUpper
            ct.address = txtAddress.Text.ToUpper
            ct.city = txtCity.Text
            ct.country = cboCountry.Text
            ct.phone = txtPhone.Text
            ct.fax = txtFax.Text
            ct.email = txtEmail.Text
            nameTrans = txtname.Text.ToUpper
            ct.Type = cboSupplierType.Text
            ' On failure the method exits before the mode reset, so the form stays in Save mode
            ' with the typed values kept for another try.
            If ct.addsupplier Then
                lblSaveResults.Text = "Save Successful"
                Panel1.Enabled = True
                cleaner()
                If closeForm = True Then
                    Close()
                End If
            Else
                lblSaveResults.Text = "Save Unsuccessfull" : worker.Start() : Exit Sub
            End If
            ' Returns the form to Add mode and unlocks the list, search box and Load All button.
            worker.Start() : btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtSearcher.Enabled = True
            lvResults.Enabled = True
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox("Save Unsuccessfull: " & ex.Message, vbExclamation, "Save Error")
        End Try
    End Sub
    '// Update Existing Information
    Private Sub updateInfo()
        Try
            myerrors()

            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then
                lblSaveResults.Text = "Value required" : worker.Start() : Exit Sub
            End If

            Dim ct As New LansaVex.supplier()
            ' The id comes from the row last selected in lvResults_Click. A non-numeric lblId
            ' makes CInt throw, and the Catch reports it.
            ct.supplierid = CInt(lblId.Text)
            ' Unlike saveInfo, name and address are sent without converting them to upper case.
            ct.name = txtname.Text
            ct.city = txtCity.Text
            ct.country = cboCountry.Text
            ct.address = txtAddress.Text
            ct.phone = txtPhone.Text
            ct.fax = txtFax.Text
            ct.email = txtEmail.Text
            ct.Type = cboSupplierType.Text
            If ct.editsupplier() Then
                lblSaveResults.Text = "Update Successful"
                Panel1.Enabled = True
            Else
                lblSaveResults.Text = "Update Unsuccessful" : worker.Start() : Exit Sub
            End If
            txtSearcher.Enabled = True
            lvResults.Enabled = True
            btnLoadAll.Enabled = True
            ' After a successful update the fields are emptied and the entry panel is locked until
            ' Add or Edit is pressed again.
            worker.Start() : cleaner() : pnlMain.Enabled = False : btnAdd.Text = "&Add"
            btnExit.Text = "E&xit" : btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox("Update Unsuccessful: " & ex.Message, vbExclamation, "Update Error")
        End Try
    End Sub
    '/// Delete Information 
    Private Async Sub deleteInfo()
        Dim supplier As New LansaVex.supplier
        supplier.supplierid = CInt(lblId.Text)
        ' A result of 0 is treated as failure and leaves the current mode unchanged.
        Dim res = supplier.deletesupplier()
        If res = 0 Then lblSaveResults.Text = "Delete Unsuccessful" : worker.Start() : Exit Sub
        lblSaveResults.Text = "Delete Successful"
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        cleaner()
        pnlMain.Enabled = False : btnAdd.Text = "&Add"
        btnExit.Text = "E&xit" : btnDelete.Enabled = False
        ' Because this is an Async Sub, btnDelete_Click regains control at this Await, while the
        ' reload may still be running.
        Await LoadSuppliers()
    End Sub
    ''' <summary>
    ''' Empties the fields and refills the country list. Phone, fax and email are set to "x", so
    ''' phone still passes the required-field check unless the user clears it.
    ''' </summary>
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        cboCountry.Items.Clear()
        txtEmail.Text = "x" : txtEmail.BackColor = Color.White
        txtFax.Text = "x" : txtAddress.Text = ""
        txtPhone.Text = "x"

        Dim sticbos As New loadsticombos()
        sticbos.loadcountries(cboCountry)
    End Sub

    ''' <summary>
    ''' Clears both status labels and stops itself, so each worker.Start shows a message for one
    ''' timer interval.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = "" : lblResults.Text = "" : worker.Stop()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' "E&xit" means no add or edit is in progress, so the form closes. Any other caption acts
        ' as Cancel: it discards the fields and returns to Add mode.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner() : pnlMain.Enabled = False : btnAdd.Text = "&Add"
                btnExit.Text = "E&xit" : txtSearcher.Enabled = True : lvResults.Enabled = True : btnLoadAll.Enabled = True
                btnDelete.Enabled = False : pnlClientnumber.Visible = False
        End Select
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Only a Yes answer deletes; the worker is started so the result message is later cleared.
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
            Call deleteInfo() : worker.Start()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Jumps straight to Update mode and relies on the fields already filled when the row was
    ''' selected.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtname.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
        btnLoadAll.Enabled = False
        txtSearcher.Enabled = False
    End Sub

    ''' <summary>
    ''' Each contact becomes a row with columns name, position, number, ShowInDoc and id.
    ''' lvContacts_Click reads this order back by index. Errors are ignored, leaving the list as far
    ''' as it got.
    ''' </summary>
    Private Sub loadContacts(supid As String)
        Try
            Dim spp As New LansaVex.supplier
            spp.supplierid = CInt(supid)
            Dim aRes As ArrayList
            lvContacts.Items.Clear()
            ' Resets btnContact to add mode until a contact row is clicked.
            btnContact.Text = "&Add Contact Person"
            aRes = New LansaVex.contactperson().selectSuplliercontactperson(spp)
            For Each pr As LansaVex.contactperson In aRes
                Dim lvt As New ListViewItem(pr.contactname)
                lvt.SubItems.Add(pr.contactposition)
                lvt.SubItems.Add(pr.contactNumber)
                lvt.SubItems.Add(pr.ShowInDoc)
                lvt.SubItems.Add(pr.contactpersonid)
                lvt.Tag = pr
                lvContacts.Items.Add(lvt)
            Next
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys re-run the click handler so the fields follow keyboard selection.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            ' PerformClick does nothing while btnDelete is disabled, so the Delete key only works
            ' when lvResults_Click enabled it for the user's group.
            btnDelete.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears the ErrorProvider marker for each of the five required fields, so markers
    ''' vanish once a field is filled.
    ''' </summary>
    Private Sub myerrors()
        If txtname.Text = "" Then
            ErrorProvider1.SetError(Me.txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(Me.txtname, "")
        End If
        If txtAddress.Text = "" Then
            ErrorProvider1.SetError(txtAddress, "Please enter agents address")
        Else
            ErrorProvider1.SetError(txtAddress, "")
        End If

        If txtCity.Text = "" Then
            ErrorProvider1.SetError(txtCity, "Please enter city")
        Else
            ErrorProvider1.SetError(txtCity, "")
        End If


        If txtPhone.Text = "" Then
            ErrorProvider1.SetError(txtPhone, "Please enter phone number")
        Else
            ErrorProvider1.SetError(txtPhone, "")
        End If



        If cboCountry.Text = "" Then
            ErrorProvider1.SetError(cboCountry, "Please select country")
        Else
            ErrorProvider1.SetError(cboCountry, "")
        End If
    End Sub


    ''' <summary>
    ''' The country list is reloaded on every click of the combo.
    ''' </summary>
    Private Sub cboCountry_Click(sender As Object, e As EventArgs) Handles cboCountry.Click
        Dim sticbos As New loadsticombos()
        sticbos.loadcountries(cboCountry)
    End Sub

    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnLoadAll.PerformClick()
        End If
    End Sub

    Private Sub lvContacts_Click(sender As Object, e As EventArgs) Handles lvContacts.Click
        Try
            ' With no row selected, Item(0) throws and the empty Catch leaves the stored contact
            ' fields unchanged.
            Dim lt As ListViewItem = lvContacts.SelectedItems.Item(0)
            contName = lt.Text
            contPosition = lt.SubItems(1).Text
            contNumber = lt.SubItems(2).Text
            ' Column 3 holds ShowInDoc as text and column 4 holds the contact id, matching the
            ' order set in loadContacts.
            showDoc = CBool(lt.SubItems(3).Text)
            contactID = CInt(lt.SubItems(4).Text)
            btnContact.Text = "&Edit Contact"
            lt = Nothing
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnContact_Click(sender As Object, e As EventArgs) Handles btnContact.Click
        Try
            ' A positive lblId such as "12" gives 12. An empty label gives Val 0, so the id falls
            ' back to clID.
            Dim supID As Integer = If(Val(lblId.Text) > 0, CInt(lblId.Text), clID)
            ' The caption set by loadContacts or lvContacts_Click decides between a new contact
            ' and editing the stored one.
            If btnContact.Text = "&Add Contact Person" Then
                Dim ents As New AddContacts(supID)
                ents.ShowDialog()
            Else
                Dim ct As New AddContacts(contactID, supID, contName, contPosition, contNumber, False)
                ct.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' With several rows selected, the fields end up holding the last selected supplier.
            For Each nsp As LansaVex.supplier In lvResults.SelectedObjects
                With nsp
                    txtname.Text = .name
                    txtAddress.Text = .address
                    txtCity.Text = .city
                    cboCountry.Text = .country
                    txtPhone.Text = .phone
                    txtFax.Text = .fax
                    txtEmail.Text = .email
                    lblId.Text = .supplierid
                    cboSupplierType.Text = .Type
                End With
            Next
            ' Only the Admin, Accounts and Boss groups get the Delete button; the reset paths
            ' disable it again.
            If UserGroup = "Admin" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If


            loadContacts(lblId.Text.Trim)
            ' Entering Edit mode here makes the next btnAdd click unlock the fields for updating.
            pnlClientnumber.Visible = True : btnAdd.Text = "&Edit" : btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any selection change, including one made by code, refills the fields and contacts.
    ''' </summary>
    Private Sub lvResults_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvResults.SelectedIndexChanged
        lvResults_Click(sender, e)
    End Sub

    Private Async Function LoadSuppliers() As System.Threading.Tasks.Task
        Dim sp As New LansaVex.supplier

        Dim aRes As ArrayList
        Try
            ' The list is cleared first, so after a load error it stays empty behind the message
            ' box.
            lvResults.ClearObjects()
            aRes = Await sp.LoadSuppliers()
            lvResults.SetObjects(aRes)
        Catch ex As Exception
            MsgBox("Could not load suppliers: " & ex.Message, vbExclamation, "Load Error")
        End Try
    End Function

    Private Async Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim s As String = btnAdd.Text
        Select Case s
            Case "&Add"
                pnlMain.Enabled = True : btnAdd.Text = "&Save"
                txtname.Focus() : btnExit.Text = "&Cancel"
                lvResults.Enabled = False : btnLoadAll.Enabled = False
                txtSearcher.Enabled = False : lblSaveResults.Text = ""
            Case "&Edit"
                Panel1.Enabled = True
                pnlMain.Enabled = True : btnAdd.Text = "&Update" : txtname.Focus()
                btnExit.Text = "&Cancel" : lvResults.Enabled = False : btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Update"
                ' Name, address and city are checked for invalid characters; a failure exits
                ' before saving and before the reload.
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then MsgBox("Invalid Character Input", vbInformation, "Invalid Character") : Exit Sub
                updateInfo()
            Case "&Save"
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then MsgBox("Invalid Character Input", vbInformation, "Invalid Character") : Exit Sub
                saveInfo()
        End Select
        ' Runs after every case that did not exit early, including plain Add and Edit, so the list
        ' is refreshed on each mode change.
        Await LoadSuppliers()
    End Sub

    Private Async Sub AddClients_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets "Ghana" as the default country text before the list is loaded.
        cboCountry.Text = "Ghana"
        Dim sticbos As New loadsticombos()
        sticbos.loadcountries(cboCountry)


        ' The form opens directly in Save mode with the entry panel unlocked, so a new supplier
        ' can be typed at once.
        btnAdd.Text = "&Save" : pnlMain.Enabled = True
        txtname.Focus()

        Await LoadSuppliers()
    End Sub

End Class
