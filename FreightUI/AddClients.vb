' Provides a client maintenance form that searches and lists client records, adds, edits and
' deletes them, and manages each client's contact persons and opening account balance. The caption
' of btnAdd holds the mode: Add opens the entry panel and becomes Save, selecting a row loads that
' record and sets Edit, Edit becomes Update, and Save or Update validates the entry and then calls
' saveInfo or updateInfo. After a successful save, update or delete, or after a cancel, the
' captions go back to Add and Exit and the list and search controls are enabled again. clID is set
' by the constructor and by row selection, and the contact and balance handlers read it. Status
' labels are cleared on the first tick after the worker timer is started.
Imports LansaVex
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class AddClients
    Inherits System.Windows.Forms.Form
    Dim _oldname As String
    Dim auser As New User(myuserid)
    ''' <summary>
    ''' Id of the client in focus, set by the Integer constructor and by GetLvObjects; loadContacts,
    ''' btnContact_Click and btnBalance_Click read it.
    ''' </summary>
    Private clID As Integer
    Private contactID As Integer
    ''' <summary>
    ''' Filled from the selected contact row by lvContacts_Click and passed to AddClientContacts
    ''' when an existing contact is edited.
    ''' </summary>
    Private contName, contNumber, contPosition As String
    Private showDoc As Boolean
    Dim pattern As String = "^(GHA-[0-9]{8}-[0-9]{1}-[A-Z])|([P|C|G|Q|V]000[A-Z0-9]{8})$"
    ''' <summary>
    ''' A single instance is kept on the form, so successive GenerateTin calls draw from one random
    ''' sequence.
    ''' </summary>
    Private random As Random = New Random()
    ''' <summary>
    ''' Kept in a field because AddClients_Load refills cboCountry and must put the caller's country
    ''' back afterwards.
    ''' </summary>
    Private startCountry As String = "GHANA"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Public Sub New(clientID As Integer)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        ' clientID is an Integer, so this resolves to the fill_Listview(Integer) overload and
        ' lists just that client. It runs before clID is assigned, and that overload does not read
        ' clID.
        fill_Listview(clientID)
        clID = clientID
    End Sub

    ''' <summary>
    ''' The caption is "&amp;Add" at this point, so calling the click handler only opens the panel for entry and
    ''' switches to Save. Nothing is saved until the user clicks again.
    ''' </summary>
    Public Sub New(ByVal clName As String, Optional ByVal ct As String = "GHANA")
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        txtname.Text = clName
        cboCountry.Text = ct
        ' The Load handler runs later, reloads the country list and sets cboCountry.Text from
        ' startCountry, so the value is saved here to survive that reset.
        startCountry = ct
        btnAdd_Click(btnAdd, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Each alternative is anchored at both ends, so the whole string must fit one form. For
    ''' example "GHA-123456789-0" fits the dashed form, and "TM123456789" (prefix plus 9 digits)
    ''' fits the last form. A leading or trailing space makes any form fail.
    ''' </summary>
    Public Shared Function IsValidTIN(tin As String) As Boolean
        ' Regular expression pattern for TIN validation
        Dim pattern As String = "^(GHA|USA|FRA|TM)\-\d{9}\-\d$|^[PCGQV]00[A-Z0-9]{8}$|^(GHA|USA|FRA|TM)\d{10}$|^(GHA|USA|FRA|TM)\d{9,11}$"

        ' Match the input tin against the pattern
        Return Regex.IsMatch(tin, pattern)
    End Function

    Private Sub saveInfo()
        Try

            Call myerrors()
            ' Or evaluates every operand, and any empty field stops the save. Phone, fax and email
            ' are reset to "x" by cleaner, so those pass unless the user clears them.
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then

                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub

            End If

            ' The add path needs at least 9 characters, while updateInfo accepts 6.
            If txtTIN.Text = "" Or txtTIN.TextLength < 9 Then

                lblSaveResults.Text = "TIN Required - Shd be more than 9 characters"
                worker.Start()
                Exit Sub
            End If

            ' Validation runs on the untrimmed text, so a TIN with padding spaces is rejected here
            ' before the Trim below is reached.
            If Not IsValidTIN(txtTIN.Text) Then

                MsgBox("Invalid TIN")
                Exit Sub
            End If

            Dim cc As New client

            ' The values are normalised before the insert: name and TIN are trimmed, the address
            ' is upper-cased and the email is lower-cased.
            cc.name = txtname.Text.Trim()
            cc.address = txtAddress.Text.ToUpper()
            cc.city = txtCity.Text
            cc.country = cboCountry.Text
            cc.postcode = txtPostCode.Text
            cc.phone = txtPhone.Text
            cc.fax = txtFax.Text
            cc.email = txtEmail.Text.ToLower()
            cc.MyUser = New User(myuserid)
            cc.TIN = txtTIN.Text.Trim()

            ' addclient reports success as a Boolean. On failure the panel stays in Save mode so
            ' the user can correct the entry and click again.
            If cc.addclient Then
                lblSaveResults.Text = "Save Successful"
                ' The list is refreshed with the saved name before cleaner runs, because cleaner
                ' empties txtname and the search would otherwise use an empty string.
                fill_Listview(txtname.Text)
                cleaner()
                pnlMain.Enabled = False

                btnAdd.Text = "&Add"


            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
                Exit Sub
            End If


            worker.Start()
            lvClientList.Enabled = True
            txtSearcher.Enabled = True
            btnExit.Text = "E&xit"
            btnLoadAll.Enabled = True
            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub updateInfo()
        Try


            Call myerrors()
            If txtname.Text = "" Or txtAddress.Text = "" Or txtCity.Text = "" Or txtPhone.Text = "" Or cboCountry.Text = "" Then

                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If

            ' The update path uses a lower minimum of 6 characters. IsValidTIN still applies
            ' afterwards, so the stricter patterns decide in the end.
            If txtTIN.Text = "" Or txtTIN.TextLength < 6 Then

                lblSaveResults.Text = "TIN Required - Shd be more than 4 characters"
                worker.Start()
                Exit Sub
            End If

            If Not IsValidTIN(txtTIN.Text) Then

                MsgBox("Invalid TIN")
                Exit Sub
            End If

            Dim cc As New client

            ' lblId holds the id of the row loaded by GetLvObjects. The assignment relies on
            ' implicit conversion from the label text.
            cc.clientid = lblId.Text

            cc.name = txtname.Text
            cc.city = txtCity.Text
            cc.country = cboCountry.Text
            cc.postcode = txtPostCode.Text
            cc.address = txtAddress.Text
            cc.phone = txtPhone.Text
            cc.fax = txtFax.Text
            cc.email = txtEmail.Text.ToLower()
            ' txtClientnumber is shown and filled from lblClientNumber only in the Edit branch of
            ' btnAdd_Click, so the number is sent in upper case.
            cc.clientnumber = txtClientnumber.Text.ToUpper()
            cc.TIN = txtTIN.Text

            If cc.editclient Then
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
            ' The search runs on txtname before cleaner clears it, for the same reason as in
            ' saveInfo.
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
    ''' Searches by text with searchclient and binds the ArrayList result straight into
    ''' lvClientList. Any exception is discarded without a message, so the list and label can stay
    ''' as they were.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)

        Try

            Dim count As Integer = 0
            Dim pc As client = New client(pUser:=New User(myuserid))

            Dim results As ArrayList

            If value = "" Then
                value = " "
            Else
                value = value
            End If

            results = pc.searchclient(Trim(value))

            lvClientList.SetObjects(results)

            ' The label uses the bound item count: exactly one gives the singular "1 Record
            ' Found", and every other count, zero included, gives the plural.
            If lvClientList.Items.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = lvClientList.Items.Count & " Records Found"
            End If


            ' Starting worker schedules both result labels to be cleared on its next tick.
            worker.Start()
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs on every keystroke in txtSearcher. It uses searchclient1 instead of searchclient and
    ''' does not touch the cursor.
    ''' </summary>
    Private Sub fill_Listview1(ByVal value As String)

        Try

            Dim count As Integer = 0
            Dim pc As client = New client(pUser:=New User(myuserid))

            Dim results As ArrayList

            If value = "" Then
                value = " "
            Else
                value = value
            End If

            results = pc.searchclient1(Trim(value))

            lvClientList.SetObjects(results)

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
    ''' Loads the full list through selectclient and shows a wait cursor while the query runs.
    ''' </summary>
    Private Sub fill_Listview()

        Try

            Dim count As Integer = 0
            Dim pc As New client(pUser:=New User(myuserid))

            Dim results As ArrayList

            Cursor.Current = Cursors.WaitCursor
            results = pc.selectclient

            lvClientList.SetObjects(results)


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
    ''' Same as the parameterless loader, except the rows come from selectLastSixMonthsClient.
    ''' </summary>
    Private Sub fill_ListviewCurrent()

        Try

            Dim count As Integer = 0
            Dim pc As New client(pUser:=New User(myuserid))

            Dim results As ArrayList

            Cursor.Current = Cursors.WaitCursor
            results = pc.selectLastSixMonthsClient()

            lvClientList.SetObjects(results)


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
    ''' Lists one client by id. The client object is created without a user, unlike in the other
    ''' loaders.
    ''' </summary>
    Private Sub fill_Listview(ByVal cid As Integer)

        Try

            Dim count As Integer = 0
            Dim pc As New client

            Dim results As ArrayList

            Cursor.Current = Cursors.WaitCursor
            results = pc.selectclientbyid(cid)

            lvClientList.SetObjects(results)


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
    ''' deleteclient returns a number: 0 is treated as failure and any other value as success. On
    ''' success the form goes back to Add mode the same way it does after a save.
    ''' </summary>
    Private Sub deleteInfo()

        Dim vv As New client

        vv.clientid = lblId.Text


        If vv.deleteclient = 0 Then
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


    ''' <summary>
    ''' Resets the entry panel to its defaults. The "x" placeholders let phone, fax and email pass
    ''' the required-field checks, and the country list is reloaded before "GHANA" is selected.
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
        Dim lcombo As New loadsticombos
        lcombo.loadcountries(cboCountry)
        cboCountry.Text = "GHANA"

        txtTIN.Text = ""


    End Sub


    ''' <summary>
    ''' The handler branches on the exact caption text, ampersand included, so any caption change
    ''' must also be made in every place that assigns these strings.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            ' Entry mode locks the list, the search box and the load button so the selection
            ' cannot change while a record is being typed.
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
                ' The client number box is shown only while editing, so updateInfo can send an
                ' edited number.
                txtClientnumber.Visible = True
                txtClientnumber.Text = lblClientNumber.Text
            Case "&Update"


                ' The name, address and city are character-checked before the update, just as they
                ' are on save.
                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then

                    MsgBox("Invalid Character Input", vbInformation, "Invalid Character")
                    Exit Sub

                End If

                Call updateInfo()

            Case "&Save"

                If IsInvalidCharacter(txtname.Text) Or IsInvalidCharacter(txtAddress.Text) Or IsInvalidCharacter(txtCity.Text) Then

                    MsgBox("Invalid Character Input", vbInformation, "Invalid Character")
                    Exit Sub

                End If

                Call saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' This is a one-shot clear: every worker.Start elsewhere leads to a single tick that empties
    ''' both status labels and stops the timer.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Rebuilds lvContacts for clID and resets btnContact to add mode, so an earlier contact
    ''' selection no longer applies.
    ''' </summary>
    Private Sub loadContacts()
        Try

            Dim count As Integer = 0
            Dim contactPerson As New clientcontactperson
            Dim cli As New client(clID)
            Dim results As ArrayList

            lvContacts.Items.Clear()
            btnContact.Text = "&Add Contact Person"
            contactPerson.myClient = cli

            results = contactPerson.selectcontactperson()
            ' The column order set here (name, position, number, show flag, id) is the order
            ' lvContacts_Click reads by index, so the two must change together.
            For Each day As clientcontactperson In results

                Dim lvitem As New ListViewItem(day.contactname)

                lvitem.SubItems.Add(day.contactposition)
                lvitem.SubItems.Add(day.contactNumber)
                lvitem.SubItems.Add(day.ShowInDoc)
                lvitem.SubItems.Add(day.contactpersonid)

                ' The full contact object is kept in Tag next to the displayed columns.
                lvitem.Tag = day
                lvContacts.Items.Add(lvitem)


            Next
            worker.Start()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' An "E&amp;xit" caption closes the form. Any other caption means an entry is open, so the
    ''' click acts as a cancel and restores browse mode without saving.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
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
    ''' Runs one search with the current search text, then stops the timer so it does not repeat on
    ''' its own.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        fill_Listview(txtSearcher.Text)
        tmrSearcher.Stop()
    End Sub

    ''' <summary>
    ''' The " " argument picks the String overload, which searches with the trimmed text.
    ''' </summary>
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fill_Listview(" ")


    End Sub

    ''' <summary>
    ''' Sets the role-based controls and edit mode for a selected row, like the tail of
    ''' GetLvObjects, but does not load the record's fields.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


            txtCity.Visible = True


            ' Delete is enabled only for the listed user groups. The comparisons are exact and
            ' case-sensitive string matches.
            If UserGroup = "Admin" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If

            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                GroupBox1.Visible = False
                Dim cl As New client(clID)
                ' IIf evaluates both branches, so txtAmount.Text is converted to Decimal even when
                ' it is empty. Non-numeric text throws, and the Catch below swallows it.
                Dim hh As Decimal = IIf(txtAmount.Text = "", 0, txtAmount.Text)
                If hh > 0 Then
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


    ''' <summary>
    ''' Nothing is deleted unless the user answers Yes in the confirmation box.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Call deleteInfo()
            worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Goes straight into Update mode without the Edit step, so the client number box is not shown.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtname.Focus()
        btnExit.Text = "&Cancel"
        lvClientList.Enabled = False
        btnLoadAll.Enabled = False
        txtSearcher.Enabled = False
    End Sub

    Private Sub btnLoadAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        Try
            Call fill_Listview()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Countries are loaded first, and then the caller's country is applied. A value set before
    ''' Load would be lost when the list is reloaded.
    ''' </summary>
    Private Sub AddClients_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim lcombo As New loadsticombos
        lcombo.loadcountries(cboCountry)
        cboCountry.Text = startCountry
        If UserGroup = "Frontdesk" Or UserGroup = "Boss" Or UserGroup = "Super User" Then
            lnkExcelClients.Visible = True
        Else
            lnkExcelClients.Visible = False
        End If

        ' The temporary-TIN checkbox stays at its designer visibility unless Marketing is true.
        If Marketing Then
            chkbxTempNo.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only the Up and Down arrow keys trigger the selection logic.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears an ErrorProvider mark on each required control independently, and passing an
    ''' empty string removes a mark. It only marks fields; the callers decide whether to stop.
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

        ' The marker threshold is 6 characters, matching updateInfo but not saveInfo's 9.
        If txtTIN.Text = "" Or txtTIN.TextLength < 6 Then
            ErrorProvider1.SetError(txtTIN, "Please enter TIN -  Shd be more than 6 characters")
        Else
            ErrorProvider1.SetError(txtTIN, "")
        End If
    End Sub


    ''' <summary>
    ''' Enter clicks the load button, which loads the full list rather than searching the typed
    ''' text.
    ''' </summary>
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnLoadAll.PerformClick()
        End If
    End Sub

    Private Sub lvResults_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' An empty amount returns before anything is sent. Otherwise the amount text goes to the
    ''' balance call for clID, and the balance group is hidden when that call succeeds.
    ''' </summary>
    Private Sub btnBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBalance.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            If txtAmount.Text = "" Then Exit Sub
            Dim cl As New client(clID, "", "", "", "", "", "", "", "", "", txtAmount.Text, 1, "", Nothing)
            If cl.addClientACBalance(myuserid) Then
                MsgBox("Balance added")
                GroupBox1.Visible = False
            End If
            Cursor.Current = Cursors.Default

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkPrintClientList_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkPrintClientList.LinkClicked
        Dim uic As New UIClientList
        uic.ShowDialog()
    End Sub

    Private Sub btnContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContact.Click
        Try
            If btnContact.Text = "&Add Contact Person" Then
                ' Add mode passes only the client id, so the dialog creates a new contact.
                Dim ucp As New AddClientContacts(clID)


                ucp.ShowDialog()
            Else
                ' Edit mode passes the values captured by lvContacts_Click.
                Dim ucp As New AddClientContacts(contactID, clID, contName, contPosition, contNumber, False)


                ucp.ShowDialog()
            End If
            ' ShowDialog blocks, so the contact list is reloaded after the dialog closes, which
            ' also resets btnContact to add mode.
            loadContacts()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvContacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvContacts.Click
        Try
            ' SelectedItems(0) throws when nothing is selected, and the Catch below leaves the
            ' previously captured values unchanged.
            Dim lvitem As ListViewItem = lvContacts.SelectedItems(0)
            contName = lvitem.Text
            contPosition = lvitem.SubItems(1).Text
            contNumber = lvitem.SubItems(2).Text
            ' The text is converted implicitly to Boolean for showDoc and to Integer for
            ' contactID.
            showDoc = lvitem.SubItems(3).Text
            contactID = lvitem.SubItems(4).Text
            btnContact.Text = "&Edit Contact"

            lvitem = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The bulk client dialog opens modally. The link to it is visible only to the groups set in
    ''' AddClients_Load.
    ''' </summary>
    Private Sub lnkExcelClients_LinkClicked(sender As Object, e As EventArgs) Handles lnkExcelClients.LinkClicked
        Dim uic As New UIAddMultiClients
        uic.ShowDialog()
    End Sub

    ''' <summary>
    ''' Searches on every text change, so each keystroke runs a query.
    ''' </summary>
    Private Sub txtSearcher_TextChanged(sender As Object, e As EventArgs) Handles txtSearcher.TextChanged
        fill_Listview1(txtSearcher.Text)
    End Sub

    Private Sub btnCurrentClients_Click(sender As Object, e As EventArgs) Handles btnCurrentClients.Click
        fill_ListviewCurrent()
    End Sub

    Private Sub txtTIN_TextChanged(sender As Object, e As EventArgs) Handles txtTIN.TextChanged

    End Sub

    ''' <summary>
    ''' This fires on both check and uncheck, so each toggle replaces txtTIN with a freshly
    ''' generated number.
    ''' </summary>
    Private Sub chkbxTempNo_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxTempNo.CheckedChanged
        txtTIN.Text = GenerateTin()

    End Sub
    ''' <summary>
    ''' Builds "TM" followed by 9 random digits, for example "TM" plus "402918375" gives
    ''' "TM402918375". That is 11 characters, so it passes saveInfo's length check and matches
    ''' IsValidTIN's last pattern.
    ''' </summary>
    Private Function GenerateTin() As String
        Dim tin As String = "TM" ' Prefix

        ' Generate 9-digit TIN
        For i As Integer = 0 To 8
            ' Next(10) returns 0 to 9, and &= appends the digit as text.
            tin &= random.Next(10) ' Generate a random digit (0-9)
        Next

        Return tin
    End Function

    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged

    End Sub

    ''' <summary>
    ''' Copies the selected client into the entry fields and switches the form to Edit mode. If
    ''' several rows are selected, the last one processed wins; if none are selected, nothing
    ''' changes.
    ''' </summary>
    Private Async Function GetLvObjects() As Task(Of String)
        ' The await gives control back to the message loop for about 10 ms. The code after it
        ' resumes on the UI thread, so it can update the controls directly.
        Await System.Threading.Tasks.Task.Delay(10)
        For Each dl As client In lvClientList.SelectedObjects
            Dim record As client = dl
            txtname.Text = record.name
            _oldname = record.name
            txtAddress.Text = record.address
            txtCity.Text = record.city
            cboCountry.Text = record.country
            txtPostCode.Text = record.postcode
            txtPhone.Text = record.phone
            txtFax.Text = record.fax
            txtEmail.Text = record.email

            lblId.Text = record.clientid
            ' Updating clID here points the contact and balance actions at the newly selected
            ' client.
            clID = record.clientid
            lblClientNumber.Text = record.clientnumber
            btnContact.Enabled = True
            txtTIN.Text = record.TIN
            record = Nothing

            If UserGroup = "Admin" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If

            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                GroupBox1.Visible = False
                Dim cl As New client(clID)
                Dim hh As Decimal = IIf(txtAmount.Text = "", 0, txtAmount.Text)
                If hh > 0 Then
                    btnBalance.Text = "&Update"

                Else
                    btnBalance.Text = "&Set"
                End If

            End If

            ' The contacts are reloaded for the new clID, which also resets btnContact to add
            ' mode.
            loadContacts()

            pnlClientnumber.Visible = True

            ' Setting the captions to Edit and Cancel puts btnAdd and btnExit in their
            ' selected-record states for the next click.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Next
        Return "OK"
    End Function
    ''' <summary>
    ''' Async Sub is used because event handlers cannot return a Task. The handler awaits the loader
    ''' so the UI stays responsive during the delay.
    ''' </summary>
    Private Async Sub lvClientList_Click(sender As Object, e As EventArgs) Handles lvClientList.Click
        Await GetLvObjects()
    End Sub

End Class
