' Form for adding a new contact for a shipping agent or editing an existing one. The constructor
' used sets the mode through the save button's caption. btnSave_Click reads that exact caption to
' choose saveInfo, updateInfo or closing. Both save paths copy the text boxes into a contactperson
' linked to a shippingagent built from the client id, and close the form when the call succeeds.
Imports LansaVex

Public Class AddContacts

    Dim addType As String
    Dim cnID As Integer
    Dim clID As Integer
    Dim cName As String
    Dim cNumber As String
    Dim cPosition As String
    Dim showDoc As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal clientID As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        clID = clientID
        ' The caption doubles as the mode flag read by btnSave_Click, so it must stay exactly
        ' "&Save".
        btnSave.Text = "&Save"
    End Sub

    Public Sub New(ByVal id As Int16, ByVal clientID As Integer, ByVal cnName As String, ByVal cnPos As String, _
                   ByVal cnNum As String, ByVal shwDoc As Boolean)
        
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cnID = id
        clID = clientID
        txtContactName.Text = cnName
        txtPhone.Text = cnNum
        txtPosition.Text = cnPos
        If shwDoc = True Then
            chkbxShowOnDoc.Checked = True
        Else
            chkbxShowOnDoc.Checked = False
        End If

        btnSave.Text = "&Update"
    End Sub

    Private Sub saveInfo()
        Try
            ' The placeholder values are overwritten below. Unlike updateInfo, contactpersonid is
            ' never assigned here.
            Dim newContact As New contactperson(0, "", "", "", Nothing, False)
            ' Only clID carries a value here; every other field is an empty string.
            Dim nAgent As New shippingagent(clID, "", "", "", "", "", "", "", "")

            ' Name and position are stored uppercased, while the phone number is stored as typed.
            newContact.contactname = txtContactName.Text.ToUpper()
            newContact.contactposition = txtPosition.Text.ToUpper()
            newContact.myshippingagent = nAgent
            newContact.contactNumber = txtPhone.Text

            If chkbxShowOnDoc.Checked = True Then
                newContact.ShowInDoc = True
            Else
                newContact.ShowInDoc = False
            End If

            If newContact.addcontactperson() Then
                Me.Close()
            Else
                MsgBox("Error Saving", vbInformation, "Error")
                ' On a false result the caption becomes "E&xit", so the next click closes the form
                ' instead of trying again.
                btnSave.Text = "E&xit"
            End If

        Catch ex As Exception
            ' An exception leaves the caption unchanged, so clicking again retries the save.
            MsgBox("Error Saving: " & ex.Message, vbCritical, "Error")
        End Try

    End Sub

    Private Sub updateInfo()
        Try
            Dim newContact As New contactperson(0, "", "", "", Nothing, False)
            Dim nAgent As New shippingagent(clID, "", "", "", "", "", "", "", "")

            newContact.contactname = txtContactName.Text.ToUpper()
            newContact.contactposition = txtPosition.Text.ToUpper()
            newContact.contactNumber = txtPhone.Text
            newContact.myshippingagent = nAgent
            newContact.contactpersonid = cnID

            If chkbxShowOnDoc.Checked = True Then
                newContact.ShowInDoc = True
            Else
                newContact.ShowInDoc = False
            End If

            If newContact.editcontactperson() Then
                Me.Close()
            Else
                MsgBox("Error Saving", vbInformation, "Error")
                btnSave.Text = "E&xit"
            End If

        Catch ex As Exception
            MsgBox("Error Saving: " & ex.Message, vbCritical, "Error")
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' A caption other than these three makes the click do nothing.
        If btnSave.Text = "&Save" Then
            saveInfo()

        ElseIf btnSave.Text = "&Update" Then
            updateInfo()

        ElseIf btnSave.Text = "E&xit" Then
            Me.Close()
        End If
        
    End Sub

    Private Sub AddContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
