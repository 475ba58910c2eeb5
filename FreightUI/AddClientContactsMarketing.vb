' Form for adding or editing a client's marketing contact person. The constructor used sets the
' save button's caption, and the click handler reads that caption to choose between saveInfo and
' updateInfo. Both build a clientcontactperson from the text boxes and call its marketing add or
' edit method. On success the form closes; on a false result the caption becomes E&xit, so the
' next click only closes.
Imports LansaVex

Public Class AddClientContactsMarketing
    Dim addType As String
    Dim cnID, clID As Integer
    Dim cName, cNumber, cPosition As String
    Dim showDoc As Boolean

    Sub New()

        ' Oproep is vereist door de Windows Form-ontwerper.
        InitializeComponent()

        ' Voer eventuele initialisaties toe na de InitializeComponent() oproep.

    End Sub
    ''' <summary>
    ''' Add mode: keeps the client id, and the "&amp;Save" caption later routes the click to
    ''' saveInfo.
    ''' </summary>
    Sub New(ByVal clientID As Integer) 'add client
        ' Oproep is vereist door de Windows Form-ontwerper.
        InitializeComponent()

        clID = clientID
        btnSave.Text = "&Save"
    End Sub
    ''' <summary>
    ''' Edit mode: pre-fills the fields and keeps the contact id, which updateInfo needs to identify
    ''' the record.
    ''' </summary>
    Sub New(ByVal id As Short, ByVal clientID As Integer, ByVal cnName As String, ByVal cnPos As String, ByVal cnNum As String, ByVal shwDoc As Boolean) 'edit client
        ' Oproep is vereist door de Windows Form-ontwerper.
        InitializeComponent()

        cnID = id
        clID = clientID
        txtContactName.Text = cnName
        txtPhone.Text = cnNum
        txtPosition.Text = cnPos
        If shwDoc = True Then chkbxShowOnDoc.Checked = True Else chkbxShowOnDoc.Checked = False
        btnSave.Text = "&Update"
    End Sub
    Private Sub saveInfo()
        Try
            Dim param As New clientcontactperson(0, "", "", "", Nothing, False)
            ' Only clID comes from this form; the other client arguments are fixed empty or zero
            ' values.
            Dim client As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

            ' Name and position are stored upper-case, while the phone number is stored exactly as
            ' typed.
            param.contactname = txtContactName.Text.ToUpper()
            param.contactposition = txtPosition.Text.ToUpper()
            param.myClient = client
            param.contactNumber = txtPhone.Text
            If chkbxShowOnDoc.Checked = True Then
                param.ShowInDoc = True
            Else
                param.ShowInDoc = False
            End If
            ' A false result keeps the form open but switches the caption, so a second click
            ' closes instead of retrying.
            If param.addcontactpersonMarketing() Then
                Me.Close()
            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
                btnSave.Text = "E&xit"
            End If


        Catch ex As Exception
            ' An exception leaves the caption unchanged, so the user can correct the input and
            ' click again.
            MsgBox("Error Saving: " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
    Private Sub updateInfo()
        Try
            Dim param As New clientcontactperson(0, "", "", "", Nothing, False)
            Dim client As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

            param.contactname = txtContactName.Text.ToUpper()
            param.contactposition = txtPosition.Text.ToUpper()
            param.contactNumber = txtPhone.Text
            param.myClient = client
            ' Only the update path sets contactpersonid; saveInfo leaves it at the constructor's
            ' 0.
            param.contactpersonid = cnID
            If chkbxShowOnDoc.Checked = True Then
                param.ShowInDoc = True
            Else
                param.ShowInDoc = False
            End If
            If param.editcontactpersonMarketing() Then
                Me.Close()
            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
                btnSave.Text = "E&xit"
            End If


        Catch ex As Exception
            MsgBox("Error Saving: " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Captions, including the ampersand, act as the mode flag and must match the constructors'
        ' text exactly.
        If btnSave.Text = "&Save" Then
            saveInfo()
        ElseIf btnSave.Text = "&Update" Then
            updateInfo()
        ElseIf btnSave.Text = "E&xit" Then
            Me.Close()
        End If
    End Sub

    Private Sub AddContacts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
