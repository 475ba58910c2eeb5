' Collects one client's contact person (name, position, phone and a show-on-document flag) and
' saves it as a new or edited record. The constructor that is used sets the save button's caption,
' and btnSave_Click reads that caption to choose saveInfo, updateInfo or closing, so the caption
' is the form's only mode state. Both save routines upper-case the name and position and close the
' form on success; a false result changes the caption to E&xit, so the next click only closes the
' form.
Imports LansaVex
Public Class AddClientContacts
    Dim addType As String
    Dim cnID, clID As Integer
    Dim cName, cNumber, cPosition As String
    Dim showDoc As Boolean
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Add mode keeps only the client id, so cnID stays 0 and the &amp;Save caption sends clicks to
    ''' saveInfo.
    ''' </summary>
    Sub New(clientID As Integer)


        InitializeComponent()


        clID = clientID

        btnSave.Text = "&Save"
    End Sub

    ''' <summary>
    ''' Edit mode fills in the fields and keeps the Int16 id in cnID for updateInfo, and the
    ''' &amp;Update caption selects that path.
    ''' </summary>
    Sub New(id As Int16, clientID As Integer, cnName As String, cnPos As String, cnNum As String, shwDoc As Boolean)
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

#Region "Functions"
    Private Sub saveInfo()
        Try
            Dim newClientCP As New clientcontactperson(0, "", "", "", Nothing, False)
            ' The client is built from clID with blank values for everything else, and it serves
            ' as the contact's link to its client.
            Dim myClient As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

            newClientCP.contactname = txtContactName.Text.ToUpper
            newClientCP.contactposition = txtPosition.Text.ToUpper

            newClientCP.myClient = myClient
            newClientCP.contactNumber = txtPhone.Text
            If chkbxShowOnDoc.Checked = True Then
                newClientCP.ShowInDoc = True
            Else
                newClientCP.ShowInDoc = False
            End If

            If newClientCP.addcontactperson = True Then
                Me.Close()

            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
                btnSave.Text = "E&xit"
            End If
        Catch ex As Exception
            MsgBox("Error Saving: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub updateInfo()
        Try
            Dim newClientCP As New clientcontactperson(0, "", "", "", Nothing, False)
            Dim myClient As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

            newClientCP.contactname = txtContactName.Text.ToUpper
            newClientCP.contactposition = txtPosition.Text.ToUpper
            newClientCP.contactNumber = txtPhone.Text
            newClientCP.myClient = myClient
            ' Only the update path sets this id, which tells editcontactperson which existing
            ' contact to change.
            newClientCP.contactpersonid = cnID
            If chkbxShowOnDoc.Checked = True Then
                newClientCP.ShowInDoc = True
            Else
                newClientCP.ShowInDoc = False
            End If


            If newClientCP.editcontactperson = True Then
                Me.Close()

            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
                btnSave.Text = "E&xit"
            End If
        Catch ex As Exception
            MsgBox("Error Saving: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

#End Region
#Region "Subs"
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Captions are compared exactly, including the ampersand, so a caption that matches none
        ' of the three makes the click do nothing.
        If btnSave.Text = "&Save" Then
            'save info
            saveInfo()

        ElseIf btnSave.Text = "&Update" Then
            'update
            updateInfo()
        ElseIf btnSave.Text = "E&xit" Then
            Me.Close()

        End If
    End Sub
#End Region


    Private Sub AddContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
