' Runs a form for keeping marketing client records. It pairs a searchable object list of clients
' with an edit panel, and the caption of btnAdd drives the panel: Add leads to Save, Edit leads to
' Update, and every save, update, delete or cancel sets it back to Add. Clicking a client copies
' its fields into the panel, stores its id in clID and loads its contact persons; contact editing
' and balance setting then use that id. Saves and updates check required fields and the TIN
' pattern before calling the client class, and the worker timer clears the status labels on its
' next tick.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports FontAwesome.Sharp
Public Class AddClientsMarketing

    ''' <summary>
    ''' Set to the selected client's name in GetLvObjects each time a list row is clicked.
    ''' </summary>
    Dim _oldname As String 'new variable to hold oldname
    Dim auser As New LansaVex.User(ModMain.myuserid)
    ''' <summary>
    ''' Id of the client now shown in the panel. It is set by GetLvObjects or the id constructor,
    ''' and loadContacts, btnContact_Click and btnBalance_Click read it.
    ''' </summary>
    Dim clID As Integer
    ''' <summary>
    ''' Contact fields copied from the clicked lvContacts row by lvContacts_Click, and passed to the
    ''' contact dialog in edit mode.
    ''' </summary>
    Dim contactID As Integer
    Dim contName As String
    Dim contNumber As String
    Dim contPosition As String
    Dim showDoc As Boolean
    ''' <summary>
    ''' Country that the Load handler puts into cboCountry after it reloads the country list.
    ''' </summary>
    Private startCountry As String = "GHANA"

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal clientID As Integer)
        InitializeComponent()
        ' The list is filled from the parameter itself, so it does not matter that clID is only
        ' assigned on the next line.
        fill_Listview(clientID)
        clID = clientID
    End Sub

    ''' <summary>
    ''' Opens in add mode with name and country filled in, by running the Add handling while its
    ''' caption is still "&amp;Add".
    ''' </summary>
    Public Sub New(ByVal clName As String, Optional ByVal ct As String = "GHANA")
        InitializeComponent()
        txtname.Text = clName
        cboCountry.Text = ct
        ' Load refills the country combo and then sets its text from startCountry, so keeping ct
        ' here means the passed country is still shown after that reload.
        startCountry = ct
        btnAdd_Click(btnAdd, EventArgs.Empty)
    End Sub

#Region "Methods"

    Private pattern As String = "^(GHA-[0-9]{8}-[0-9]{1}-[A-Z])|([P|C|G|Q|V]000[A-Z0-9]{8})$"

    ''' <summary>
    ''' Matches case-sensitively against four forms: a prefix, a dash, nine digits, a dash and one
    ''' digit (for example "GHA-123456789-0"); one of P, C, G, Q or V, then "00" and eight capital
    ''' letters or digits (11 characters in all); a prefix and exactly ten digits; or a prefix and
    ''' nine to eleven digits. A lowercase "gha" prefix fails every form.
    ''' </summary>
    Public Shared Function IsValidTIN(ByVal tin As String) As Boolean
        Dim pattern As String =
      "^(GHA|USA|FRA|TM)\-\d{9}\-\d$|^[PCGQV]00[A-Z0-9]{8}$|^(GHA|USA|FRA|TM)\d{10}$|^(GHA|USA|FRA|TM)\d{9,11}$"
        Return Regex.IsMatch(tin, pattern)
    End Function

    Private Sub saveInfo()


        Try

            ' Called first, so the error icons are refreshed even when the checks below stop the
            ' save.
            myerrors()

            ' Or evaluates every operand, and a single empty field ends the save with a message
            ' that the worker timer later clears.
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then


                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If

            If txtTIN.Text = "" Or txtTIN.TextLength < 9 Then


                lblSaveResults.Text = "TIN Required - Shd be more than 9 characters"
                worker.Start()
                Exit Sub
            End If
            ''''''''''''''''''''''''Validate TIN''''''''''''''''''''''''''''''''
            If IsValidTIN(txtTIN.Text) = False Then
                MsgBox("Invalid TIN")
                Exit Sub
            End If
            ' Name is trimmed and address upper-cased before storage; the other fields are stored
            ' as typed.
            Dim idr As New LansaVex.client


            idr.name = txtname.Text.Trim
            idr.address = txtAddress.Text.ToUpper
            idr.city = txtCity.Text
            idr.country = cboCountry.Text
            idr.postcode = txtPostCode.Text
            idr.phone = txtPhone.Text
            idr.fax = txtFax.Text
            idr.email = txtEmail.Text
            idr.MyUser = New LansaVex.User(ModMain.myuserid)
            idr.TIN = txtTIN.Text.Trim

            If idr.addclientMarketing = True Then
                lblSaveResults.Text = "Save Successful"
                ' Runs before cleaner empties txtname, so the list is filtered on the name that
                ' was just saved.
                fill_Listview(txtname.Text)
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
                Exit Sub
            End If


            worker.Start()

            ' The panel is cleared and locked and the buttons go back to browse mode only after a
            ' successful save; a failed save leaves the entered values in place.
            cleaner()

            pnlMain.Enabled = False

            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtSearcher.Enabled = True
            lvClientList.Enabled = True
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub updateInfo()
        Try
            ' Follows the same validation steps as saveInfo, but accepts a TIN of 6 characters or
            ' more.
            myerrors()
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If
            If txtTIN.Text = "" Or txtTIN.TextLength < 6 Then


                lblSaveResults.Text = "TIN Required - Shd be more than 4 characters"

                worker.Start()
                Exit Sub
            End If
            ''''''''''''''''''''''''Validate TIN''''''''''''''''''''''''''''''''
            If IsValidTIN(txtTIN.Text) = False Then
                MsgBox("Invalid TIN")
                Exit Sub
            End If
            Dim idr As New LansaVex.client


            ' lblId holds the id that GetLvObjects wrote when a row was clicked, so an update
            ' relies on a client having been selected first.
            idr.clientid = lblId.Text
            idr.name = txtname.Text
            idr.city = txtCity.Text
            idr.country = cboCountry.Text
            idr.postcode = txtPostCode.Text
            idr.address = txtAddress.Text
            idr.phone = txtPhone.Text
            idr.fax = txtFax.Text
            idr.email = txtEmail.Text
            ' The client number is sent only on update, taken from the box that the Edit case of
            ' btnAdd_Click makes visible and fills.
            idr.clientnumber = txtClientnumber.Text.ToUpper
            idr.TIN = txtTIN.Text

            If idr.editclientMarketing = True Then
                lblSaveResults.Text = "Update Successful"
                txtClientnumber.Visible = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            txtSearcher.Enabled = True
            lvClientList.Enabled = True
            btnLoadAll.Enabled = True
            ' Searches by the updated name before cleaner clears it, so the edited row stays in
            ' view.
            fill_Listview(txtname.Text)

            worker.Start()

            cleaner()

            pnlMain.Enabled = False

            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"

            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Searches clients by text and shows the matches. A result of exactly one gives "1 Record
    ''' Found"; any other count, zero included, gives "N Records Found". Any exception is discarded,
    ''' so the list and labels stay as far as they got.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)

        Try

            Dim i As Integer = 0
            Dim alst As ArrayList

            Dim idr As New LansaVex.client(0, , , , , , , , , , , , , New LansaVex.User(ModMain.myuserid))
            If value = "" Then
                value = " "
            Else
                value = value
            End If


            alst = idr.searchclient1Marketing(Trim(value))
            lvClientList.SetObjects(alst)
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If

            worker.Start()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same search as the string overload of fill_Listview but leaves the cursor
    ''' alone. txtSearcher_TextChanged calls it on every change of the search text.
    ''' </summary>
    Private Sub fill_Listview1(ByVal value As String)

        Try

            Dim i As Integer = 0
            Dim alst As ArrayList

            Dim idr As New LansaVex.client(0, , , , , , , , , , , , , New LansaVex.User(ModMain.myuserid))
            If value = "" Then
                value = " "
            Else
                value = value
            End If


            alst = idr.searchclient1Marketing(Trim(value))
            lvClientList.SetObjects(alst)
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If

            worker.Start()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Loads the whole marketing client list with a wait cursor shown. This is the overload reached
    ''' by btnLoadAll, and so also by pressing Enter in txtSearcher.
    ''' </summary>
    Private Sub fill_Listview()

        Try

            Dim i As Integer = 0
            Dim alst As ArrayList

            Dim idr As New LansaVex.client(0, , , , , , , , , , , , , New LansaVex.User(ModMain.myuserid))

            Cursor.Current = Cursors.WaitCursor


            alst = idr.selectclientMarketing
            lvClientList.SetObjects(alst)
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If


            worker.Start()

            Cursor.Current = Cursors.Default

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Fills the list from selectLastSixMonthsClient, with the same count label and cursor handling
    ''' as the other loaders.
    ''' </summary>
    Private Sub fill_ListviewCurrent()

        Try

            Dim i As Integer = 0
            Dim alst As ArrayList

            Dim idr As New LansaVex.client(0, , , , , , , , , , , , , New LansaVex.User(ModMain.myuserid))
            Cursor.Current = Cursors.WaitCursor

            alst = idr.selectLastSixMonthsClient()

            lvClientList.SetObjects(alst)
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If

            worker.Start()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows the client or clients returned for one id. The constructor that takes an id uses this
    ''' overload.
    ''' </summary>
    Private Sub fill_Listview(ByVal cid As Integer)

        Try

            Dim i As Integer = 0
            Dim alst As ArrayList

            Dim idr As New LansaVex.client
            Cursor.Current = Cursors.WaitCursor

            alst = idr.selectclientbyid(cid)
            lvClientList.SetObjects(alst)
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If

            worker.Start()


        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' deleteclient returns 0 on failure. Any other value counts as success, and the form then
    ''' clears and returns to browse mode. This method does not catch exceptions.
    ''' </summary>
    Private Sub deleteInfo()

        Dim idr As New LansaVex.client
        Dim i As Integer = 0

        idr.clientid = lblId.Text

        i = idr.deleteclient

        If i = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"

            worker.Start()
        Else
            lblSaveResults.Text = "Delete Successful"
            txtSearcher.Enabled = True
            lvClientList.Enabled = True
            btnLoadAll.Enabled = True


            cleaner()

            pnlMain.Enabled = False

            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        End If
    End Sub

#End Region

#Region "Procedures"

    ''' <summary>
    ''' Resets the panel to its defaults. Email, fax and phone get "x" and city gets "Tema", so the
    ''' required-field check in saveInfo passes unless the user empties them. The country list is
    ''' reloaded and set to GHANA rather than to startCountry.
    ''' </summary>
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = ""
        txtCity.Text = "Tema"
        txtPostCode.Text = ""
        txtEmail.Text = "x"
        txtEmail.BackColor = Color.White
        txtFax.Text = "x"
        txtAddress.Text = ""
        txtPhone.Text = "x"
        Dim sti As New loadsticombos
        sti.loadcountries(cboCountry)
        cboCountry.Text = "GHANA"
        txtTIN.Text = ""

    End Sub


    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The caption is the form's mode, and the cases must match the captions set elsewhere
        ' exactly, ampersands included.
        Select Case btnAdd.Text
            Case "&Add"

                pnlMain.Enabled = True

                btnAdd.Text = "&Save"
                txtname.Focus()
                btnExit.Text = "&Cancel"

                lvClientList.Enabled = False
                btnLoadAll.Enabled = False

                txtSearcher.Enabled = False
                lblSaveResults.Text = ""


            Case "&Edit"

                pnlMain.Enabled = True

                btnAdd.Text = "&Update"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvClientList.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
                ' Shows the client number for editing, filled from the label that GetLvObjects set
                ' when the row was clicked.
                txtClientnumber.Visible = True
                txtClientnumber.Text = lblClientNumber.Text


            Case "&Update"
                ' Name, address and city must pass IsInvalidCharacter before anything is sent,
                ' both here and in the Save case.
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                End If
                updateInfo()

            Case "&Save"
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                End If
                saveInfo()

        End Select
    End Sub

    ''' <summary>
    ''' Each worker.Start call makes this run once: it clears both status labels and stops the
    ''' timer, so each message shows for a single interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Rebuilds the contact list for the client in clID and sets btnContact back to add mode.
    ''' Sub-items go in the order position, number, ShowInDoc, id, and lvContacts_Click reads them
    ''' back by index 1 to 4, so the two must stay in step.
    ''' </summary>
    Private Sub loadContacts()
        Try
            Dim i As Integer = 0
            Dim alst As ArrayList
            Dim dr As New LansaVex.clientcontactperson
            Dim myClient As New LansaVex.client(clID)
            lvContacts.Items.Clear()
            btnContact.Text = "&Add Contact Person"
            dr.myClient = myClient
            alst = dr.selectcontactpersonMarketing

            For Each dr1 As LansaVex.clientcontactperson In alst
                Dim lvitem As New ListViewItem(dr1.contactname)
                lvitem.SubItems.Add(dr1.contactposition)
                lvitem.SubItems.Add(dr1.contactNumber)
                lvitem.SubItems.Add(dr1.ShowInDoc)
                lvitem.SubItems.Add(dr1.contactpersonid)
                lvitem.Tag = dr1
                lvContacts.Items.Add(lvitem)
            Next
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form. Any other caption acts as Cancel: it drops the panel contents
        ' and unlocks the list and search controls.
        Select Case btnExit.Text
            Case "E&xit"

                Me.Close()

            Case Else

                cleaner()

                pnlMain.Enabled = False

                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvClientList.Enabled = True
                btnLoadAll.Enabled = True

                btnDelete.Enabled = False
                pnlClientnumber.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Runs the text search once and then stops itself.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick

        fill_Listview(txtSearcher.Text)

        tmrSearcher.Stop()
    End Sub

    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs)
        fill_Listview(" ")

    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs)
        Try
            txtCity.Visible = True
            ' Delete is enabled for the Admin, Accounts and Boss groups. The balance check below
            ' uses a different set (Accounting, Accounts, Boss), so the two lists are kept apart.
            If ModMain.UserGroup = "Admin" Or ModMain.UserGroup = "Accounts" Or ModMain.UserGroup = "Boss" Then
                btnDelete.Enabled = True


            End If
            'if its accounts then
            If ModMain.UserGroup = "Accounting" Or ModMain.UserGroup = "Accounts" Or ModMain.UserGroup = "Boss" Then
                GroupBox1.Visible = False
                Dim client As New LansaVex.client(clID)
                ' An empty amount becomes 0. For example, "250" gives 250, which is more than 0,
                ' so the caption becomes "&Update"; "" gives "&Set". Text that is not a number
                ' throws here, and the catch then skips the rest of the handler.
                Dim amnt As Decimal = IIf(txtAmount.Text = "", 0, txtAmount.Text)
                If amnt > 0 Then
                    btnBalance.Text = "&Update"
                Else
                    btnBalance.Text = "&Set"
                End If
            End If
            loadContacts()
            pnlClientnumber.Visible = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        ' Deletes only on Yes; the later worker.Start clears the delete message after one timer
        ' interval.
        Select Case MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation")
            Case vbYes
                deleteInfo()
                worker.Start()
        End Select
    End Sub

    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs)

        pnlMain.Enabled = True

        btnAdd.Text = "&Update"
        txtname.Focus()
        btnExit.Text = "&Cancel"

        lvClientList.Enabled = False
        btnLoadAll.Enabled = False

        txtSearcher.Enabled = False

    End Sub

    Private Sub btnLoadAll_Click_1(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        Try

            fill_Listview()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills the country combo and then sets the text from startCountry, after any constructor has
    ''' run. The checkbox for a generated TIN appears only when ModMain.Marketing is set.
    ''' </summary>
    Private Sub AddClients_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sti As New loadsticombos
        sti.loadcountries(cboCountry)
        cboCountry.Text = startCountry
        If ModMain.Marketing Then
            chkbxTempNo.Visible = True
        End If

    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears an error icon on each required control. For the TIN, it flags one that is
    ''' empty or shorter than 6 characters.
    ''' </summary>
    Private Sub myerrors()
        If txtname.Text = "" Then
            ErrorProvider1.SetError(txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(txtname, "")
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
        If txtTIN.Text = "" Or txtTIN.TextLength < 6 Then
            ErrorProvider1.SetError(txtTIN, "Please enter TIN -  Shd be more than 6 characters")
        Else
            ErrorProvider1.SetError(txtTIN, "")
        End If


    End Sub

    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then

            ' Enter triggers btnLoadAll, which loads the full list rather than filtering by the
            ' typed text.
            btnLoadAll.PerformClick()

        End If
    End Sub

    Private Sub lvResults_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnBalance_Click(sender As Object, e As EventArgs) Handles btnBalance.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Does nothing when no amount is entered. Otherwise the amount is passed as the
            ' eleventh constructor argument along with clID, and GroupBox1 is hidden only when the
            ' balance call reports success.
            If txtAmount.Text = "" Then
                Exit Sub
            End If

            Dim client As New LansaVex.client(clID, , , , , , , , , , txtAmount.Text)
            If client.addClientACBalance(ModMain.myuserid) Then
                MsgBox("Balance added")
                GroupBox1.Visible = False
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkPrintClientList_LinkClicked(sender As Object, e As EventArgs) Handles lnkPrintClientList.LinkClicked
        Dim ui As New UIClientList
        ui.ShowDialog()
    End Sub

#Region "Contacts"
    Private Sub btnContact_Click(sender As Object, e As EventArgs) Handles btnContact.Click
        Try
            ' The caption set by loadContacts or lvContacts_Click chooses between adding and
            ' editing. loadContacts runs after the dialog closes, which refreshes the list and
            ' sets the caption back to add.
            If btnContact.Text = "&Add Contact Person" Then
                Dim ui As New AddClientContactsMarketing(clID)
                ui.ShowDialog()
            Else
                Dim ui As New AddClientContactsMarketing(contactID, clID, contName, contPosition, contNumber, False)
                ui.ShowDialog()
            End If
            loadContacts()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvContacts_Click(sender As Object, e As EventArgs) Handles lvContacts.Click
        Try
            ' With no row selected, SelectedItems(0) throws and the catch leaves the earlier
            ' contact values in place. The ShowInDoc text and the id text are converted on
            ' assignment.
            Dim item = lvContacts.SelectedItems(0)
            contName = item.Text
            contPosition = item.SubItems(1).Text
            contNumber = item.SubItems(2).Text
            showDoc = item.SubItems(3).Text
            contactID = item.SubItems(4).Text
            btnContact.Text = "&Edit Contact"
            item = Nothing
        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub lnkExcelClients_LinkClicked(sender As Object, e As EventArgs)
        Dim ui As New UIAddMultiClients
        ui.ShowDialog()
    End Sub

    Private Async Function GetLvObjects() As Threading.Tasks.Task(Of String)
        ' The Await gives control back to the UI thread, which the method resumes on, so
        ' SelectedObjects is read in a later turn of the message loop than the click.
        Await Task.Delay(10)

        ' Each selected client overwrites the panel in turn, so with several selected the last one
        ' decides what is shown and what clID holds.
        For Each item As LansaVex.client In lvClientList.SelectedObjects
            Dim client As LansaVex.client = item
            txtname.Text = client.name
            _oldname = client.name

            txtAddress.Text = client.address
            txtCity.Text = client.city
            cboCountry.Text = client.country
            txtPostCode.Text = client.postcode
            txtPhone.Text = client.phone
            txtFax.Text = client.fax
            txtEmail.Text = client.email

            lblId.Text = client.clientid
            ' Later contact, balance and delete actions use clID and lblId, so this click is their
            ' precondition.
            clID = client.clientid
            lblClientNumber.Text = client.clientnumber
            btnContact.Enabled = True
            txtTIN.Text = client.TIN
            client = Nothing

            If ModMain.UserGroup = "Admin" Or ModMain.UserGroup = "Accounts" Or ModMain.UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If

            'if its accounts then
            If ModMain.UserGroup = "Accounting" Or ModMain.UserGroup = "Accounts" Or ModMain.UserGroup = "Boss" Then
                GroupBox1.Visible = False
                Dim client1 As New LansaVex.client(clID)
                Dim amnt As Decimal = IIf(txtAmount.Text = "", 0, txtAmount.Text)
                If amnt > 0 Then
                    btnBalance.Text = "&Update"
                Else
                    btnBalance.Text = "&Set"
                End If
            End If
            loadContacts()
            pnlClientnumber.Visible = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' Async Sub lets the click handler await the delayed read without blocking the UI.
    ''' </summary>
    Private Async Sub lvClientList_Click(sender As Object, e As EventArgs) Handles lvClientList.Click
        Await GetLvObjects()
    End Sub

    ''' <summary>
    ''' Every keystroke runs a database search through fill_Listview1.
    ''' </summary>
    Private Sub txtSearcher_TextChanged(sender As Object, e As EventArgs) Handles txtSearcher.TextChanged
        fill_Listview1(txtSearcher.Text)
    End Sub

    Private Sub txtTIN_TextChanged(sender As Object, e As EventArgs) Handles txtTIN.TextChanged
    End Sub
    ''' <summary>
    ''' Created once per form and reused by every GenerateTin call.
    ''' </summary>
    Dim random As New System.Random()
    ''' <summary>
    ''' Fires on both check and uncheck, so each toggle puts a new generated TIN in the box.
    ''' </summary>
    Private Sub chkbxTempNo_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxTempNo.CheckedChanged
        txtTIN.Text = GenerateTin()
    End Sub

    ''' <summary>
    ''' Builds "TM" followed by nine digits, each from Next(10), which returns 0 to 9. For example,
    ''' "TM482019375" has 11 characters: it passes the length check in saveInfo and matches the TM
    ''' form with nine to eleven digits in IsValidTIN.
    ''' </summary>
    Private Function GenerateTin() As String
        GenerateTin = "TM"
        Dim i As Integer
        For i = 0 To 8
            GenerateTin = GenerateTin & random.Next(10)
        Next i
    End Function

    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged

    End Sub
End Class
