' Schedules a new follow-up contact with a client, or reschedules an existing one, and saves it
' through Clientfollowup. The first constructor opens a blank schedule; the second fills the
' controls from an existing follow-up. btnAdd's caption works as the form's mode, and the click
' handler picks the action from it. Client, contact and employee ids (clID, contactID, empID) are
' shared fields set by the combo handlers and read at save time. clID decides which contact
' persons loadcombos lists, so it must be set before that call.
Imports LansaVex
Public Class UIFollowUp

    ''' <summary>
    ''' Each id stays zero until a combo selection or saveContact sets it.
    ''' </summary>
    Dim clID, empID, contactID As Integer
    Dim clientName As String = ""
    Dim contDate, NcontDate As Date
    Dim contact As String
    Dim emp As String = ""
    Dim followID As Integer
    Dim response As String
    ''' <summary>
    ''' One loader instance, reused by loadcombos and by btnAddContactPerson_Click.
    ''' </summary>
    Dim cb As loadsticombos = New loadsticombos
    Dim allEmp As Boolean = False

    Dim userID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal prID As Integer, cl As Integer, ByVal prTitle As String)
        'Add Client & Contact
        InitializeComponent()
        clID = cl


        KryptonHeader1.Text = prTitle
        ' clID must be assigned above, because the contact list is filtered by it.
        loadcombos()
        pnlMain.Enabled = True
        ' The current user's upper-cased name becomes the default employee.
        cboEmployee.Text = myUserFullName.ToUpper
        btnAdd.Text = "&Schedule"

    End Sub

    Public Sub New(ByVal clnm As String, ByVal clieID As Integer, ByVal prTitle As String, cntct As String, empl As String, cntctDate As Date, NcntctDate As Date, resp As String, follwID As Integer)
        'View Existing Client Contact

        InitializeComponent()
        clientName = clnm
        clID = clieID

        ' The caption doubles as the purpose text below.
        KryptonHeader1.Text = prTitle & " - " & clnm
        loadcombos()
        dtpStartDate.Value = cntctDate
        dtpAppointmentDate.Value = NcntctDate
        cboContactPerson.Text = cntct
        cboEmployee.Text = empl
        emp = empl
        txtResponse.Text = resp

        followID = follwID
        txtPurpose.Text = prTitle


        emp = empl

        pnlMain.Enabled = True
        ' This caption routes the next click to updateInfo instead of saveInfo.
        btnAdd.Text = "&Reschedule"

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The exact caption text, including the ampersand, selects the action; renaming a caption
        ' without changing its Case leaves the click doing nothing.
        Select Case btnAdd.Text
            Case "&New Schedule"
                pnlMain.Enabled = True
                btnAdd.Text = "&Schedule"
                lblResults.Text = ""


            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Reschedule"


            Case "&Reschedule"

                updateInfo()


            Case "&Schedule"

                saveInfo()

        End Select

    End Sub

    Private Sub LoadFollowUpByID()
        Try
            ' Only the id is filled; SelectFollowUpByID returns a new, fully loaded object. Any
            ' failure is swallowed and the controls keep their values.
            Dim myContact As New Clientfollowup(followID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "")
            myContact = myContact.SelectFollowUpByID()
            dtpStartDate.Value = myContact.ContactDate.Date
            cboContactPerson.Text = myContact.ContactPersonId.contactname

            dtpAppointmentDate.Value = myContact.NextContactDate
            dtpTime.Text = myContact.AppointTime
            txtPurpose.Text = myContact.Purpose
            txtResponse.Text = myContact.Response
            cboEmployee.Text = myContact.Employee.Fullname
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UIFollowUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The appointment is kept after the start date: a start of day 1 with an appointment
            ' on day 1 moves the appointment to day 16.
            If dtpAppointmentDate.Value.Date <= dtpStartDate.Value.Date Then dtpAppointmentDate.Value = dtpStartDate.Value.AddDays(15)
            ' The add-employee button shows for Boss or HR users or when Hr is set.
            If UserGroup = "Boss" Or UserGroup = "HR" Or Hr Then
                btnAddEmployee.Visible = True
            Else
                btnAddEmployee.Visible = False
            End If
            loadnorrarixs()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub loadnorrarixs()
        Try
            Dim Ocean As New loadsticombos
            Ocean.loadAllclients(cboNorrarix)

            ' Setting Text to an item's name can select it and raise SelectedIndexChanged, which
            ' reloads the combos for that client.
            If clientName <> "" Then
                cboNorrarix.Text = clientName
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadcombos()
        Try
            cb.loademployeesOrderByDept(cboEmployee)
            cb.loadClientcontactPersons(cboContactPerson, clID)
            ' emp is empty unless set earlier, so a blank value leaves whatever employee text the
            ' caller set.
            If emp <> "" Then
                cboEmployee.Text = (emp)
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub saveInfo()

        ' Only the contact text is checked; the dates always hold a value.
        If cboContactPerson.Text = "" Then
            MsgBox("Enter Contact and Dates")
            Exit Sub
        End If

        ' A zero contactID means the typed name matched no listed contact, so a new contact person
        ' is created first.
        If contactID = Nothing Or 0 Then
            saveContact()
        End If
        ' Still zero or less means saveContact failed or skipped, so nothing is saved.
        If contactID <= 0 Then
            lblResults.Text = "Save Unsuccessful"
            Exit Sub
        End If
        Dim myContact As New Clientfollowup(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "")
        myContact.ContactDate = dtpStartDate.Value.Date
        myContact.ContactPersonId = New clientcontactperson(contactID, "", "", "", Nothing, False)
        ' Only the id matters here; the other arguments are placeholders.
        myContact.Employee = New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        ' The response is stored upper-cased, and both dates are stored without their time.
        myContact.Response = txtResponse.Text.ToUpper()
        myContact.NextContactDate = dtpAppointmentDate.Value.Date
        myContact.AppointTime = dtpTime.Text
        myContact.Purpose = txtPurpose.Text
        myContact.Client = New client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)


        If myContact.addFollowUp = True Then
            lblResults.Text = "Save Successful"

            Me.Close()

        Else
            lblResults.Text = "Save Unsuccessful"
        End If

        ' The timer clears the result label on its first tick.
        worker.Start()
        pnlMain.Enabled = False
        ' The panel locks, and the caption change lets the next click start a fresh schedule.
        btnAdd.Text = "&New Schedule"


    End Sub
    Private Sub updateInfo()
        If contactID = Nothing Or 0 Then
            saveContact()
        End If
        ' Unlike saveInfo, an empty contact text is allowed through with contactID as it stands.
        If contactID <= 0 And cboContactPerson.Text <> "" Then
            lblResults.Text = "Save Unsuccessful"
            Exit Sub
        End If
        Dim myContact As New Clientfollowup(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "")
        ' FollowId identifies the record that editFollowUp overwrites.
        myContact.FollowId = followID
        myContact.ContactDate = dtpStartDate.Value.Date
        myContact.ContactPersonId = New clientcontactperson(contactID, "", "", "", Nothing, False)
        myContact.Employee = New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        myContact.Response = txtResponse.Text.ToUpper()
        myContact.NextContactDate = dtpAppointmentDate.Value.Date
        myContact.AppointTime = dtpTime.Text
        myContact.Purpose = txtPurpose.Text
        myContact.Client = New client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)


        ' The checkbox becomes the completion flag, 1 or 0.
        If myContact.editFollowUp(IIf(chkbxCompleted.Checked, 1, 0)) = True Then
            lblResults.Text = "Update Successful"

            Me.Close()

        Else
            lblResults.Text = "Save Unsuccessful"
        End If

        worker.Start()
        pnlMain.Enabled = False
        btnAdd.Text = "&Edit"


    End Sub

    Private Sub saveContact()
        Try
            ' Names of one character or less are skipped, which leaves contactID unchanged.
            If cboContactPerson.Text.Length > 1 Then
                ' Zero id with only the name and client set; addcontactpersonRet returns the new
                ' id.
                Dim mycontactcontact As New clientcontactperson(0, "", "", "", Nothing, False)
                Dim myclient As New client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
                mycontactcontact.contactname = cboContactPerson.Text
                mycontactcontact.contactposition = ""
                mycontactcontact.myClient = myclient
                mycontactcontact.contactNumber = ""
                mycontactcontact.ShowInDoc = False
                contactID = mycontactcontact.addcontactpersonRet()
                ' A positive id counts as success; anything else shows an error message.
                If contactID > 0 Then
                Else
                    MsgBox("Error Saving Contact", vbInformation, "Error")
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged
        Try
            If cboEmployee.Text <> "" Then
                ' Department heads, Boss and Manager users may assign any employee; everyone else
                ' always gets their own id, whatever is selected.
                If DeptHead Or UserGroup = "Boss" Or UserGroup = "Manager" Then
                    empID = DirectCast(cboEmployee.SelectedItem, employee).employeeid

                Else
                    empID = myEmployeeID
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboContactPerson_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboContactPerson.SelectedIndexChanged
        Try
            ' Typed text that selects no list item throws here, and that resets contactID
            ' to zero.
            contactID = DirectCast(cboContactPerson.SelectedItem, clientcontactperson).contactpersonid

        Catch ex As Exception
            contactID = 0

        End Try
    End Sub

    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        ' Single-shot: the timer stops itself after clearing the message.
        lblResults.Text = ""
        worker.Stop()

    End Sub

    Private Sub dtpStartDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStartDate.CloseUp
        Try
            ' Same rule as at load: an appointment on or before the start date is pushed 15 days
            ' after it.
            If dtpAppointmentDate.Value.Date <= dtpStartDate.Value.Date Then dtpAppointmentDate.Value = dtpStartDate.Value.AddDays(15)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpendDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAppointmentDate.CloseUp
        Try
            ' An appointment earlier than the start date pulls the start back to it, time
            ' included.
            If dtpAppointmentDate.Value.Date < dtpStartDate.Value.Date Then dtpStartDate.Value = dtpAppointmentDate.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddContactPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContactPerson.Click
        ' The dialog is modal, so the contact list reloads only after it closes, picking up any
        ' new contacts.
        Dim contacts As New AddClients(clID)
        contacts.ShowDialog()
        cb.loadcontactPersons(cboContactPerson, clID)

    End Sub

    Private Sub cbonorrarix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNorrarix.SelectedIndexChanged
        ' No selected item means nothing matched, so clID keeps its last value.
        If cboNorrarix.SelectedItem Is Nothing Then Exit Sub
        ' The new client id must be set before loadcombos so the contacts shown belong to this
        ' client.
        clID = DirectCast(cboNorrarix.SelectedItem, client).clientid
        loadcombos()
    End Sub

    ''' <summary>
    ''' Fires only on a user pick and resets the form to a fresh schedule for that client.
    ''' </summary>
    Private Sub cbonorrarix_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboNorrarix.SelectionChangeCommitted
        pnlMain.Enabled = True
        btnAdd.Text = "&Schedule"
        cboContactPerson.Text = ""
        txtPurpose.Text = ""
        txtResponse.Text = ""
    End Sub

    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        Try
            ' Same rule as in the SelectedIndexChanged handler, applied when the user commits a
            ' choice.
            If DeptHead Or UserGroup = "Boss" Or UserGroup = "Manager" Then
                empID = DirectCast(cboEmployee.SelectedItem, employee).employeeid

            Else
                empID = myEmployeeID
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboNorrarix_SelectionChangeCommitted_1(sender As Object, e As EventArgs) Handles cboNorrarix.SelectionChangeCommitted
        ' Reloads the combos when the user commits a client, alongside the reset handler above.
        loadcombos()
    End Sub

    Private Sub btnAddEmployee_Click(sender As Object, e As EventArgs) Handles btnAddEmployee.Click

    End Sub


    Private Sub cboNorrarix_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboNorrarix.SelectedIndexChanged

    End Sub
End Class
