' Provides an admin window whose buttons remove registry data through DeleteKey1, delete three
' files under AppDir, or open the UIDataConnection dialog. The parameterless constructor leaves
' clnt empty, so the Load handler shows the registry and folder buttons. Passing "Client" to the
' other constructor hides them.
Imports LansaVex.regAccess
Imports LansaVex.clientAdmin

Public Class LoginAdmin
    Dim clnt As String = ""
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub New(ByVal cl As String)
        Me.InitializeComponent()
        ' This is read only in the Load handler, so it has to be set here, before the form is
        ' shown.
        clnt = cl
    End Sub

    Private Sub btnRegistry_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistry.Click
        DeleteKey1()
    End Sub

    Private Sub btnFolder_Click(sender As System.Object, e As System.EventArgs) Handles btnFolder.Click
        ' File.Delete ignores a missing file; any other exception, such as a missing folder, is
        ' collected and shown once all deletes have been tried.
        Dim failed As String = ""
        For Each f As String In New String() {AppDir & "\SFO\fren.mgf", AppDir & "\2084\msac_76.dll", AppDir & "\SFO\datasource.mgf"}
            Try
                System.IO.File.Delete(f)
            Catch ex As Exception
                failed &= vbCrLf & f & ": " & ex.Message
            End Try
        Next
        If failed <> "" Then
            MsgBox("Some files could not be deleted:" & failed, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnDatabase_Click(sender As System.Object, e As System.EventArgs) Handles btnDatabase.Click
            Try
                UIDataConnection.ShowDialog()
            Catch ex As Exception
            End Try
    End Sub

    Private Sub LoginAdmin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any other value, including the empty default, keeps both buttons visible; the database
        ' button is never hidden.
        If clnt = "Client" Then
            btnRegistry.Visible = False
            btnFolder.Visible = False
        Else
            btnRegistry.Visible = True
            btnFolder.Visible = True
        End If
    End Sub
End Class
