' A Windows form for adding a company name. The Add button's caption acts as the form's mode:
' clicking it moves the form from browsing into editing. While editing, the Exit button becomes
' Cancel. Saving checks the name, creates the record through the company type, creates that
' company's database, and then returns the form to its idle state: panel off, list on, delete off.
Imports LansaVex

Public Class UINewCompany

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The caption is the only mode state, so each case sets the next caption; the text,
        ' including the "&" access-key marker, must match exactly.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                lblSaveResults.Text = ""
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"

            Case "&Save"
                ' A rejected name stops here, leaving the form in Save mode so the user can
                ' correct it.
                If IsInvalidCharacter(txtname.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                End If
                saveInfo()
        End Select
    End Sub

    Private Sub saveInfo()
        Try
            myerrors()
            ' An empty name flags the text box through myerrors and returns before any record is
            ' built, so the form stays in Save mode.
            If txtname.Text = "" Then
                worker.Start()
                Exit Sub
            End If


            Dim db As New company()

            db.name = txtname.Text.ToUpper


            Dim res As company
            res = db.addNewcompany

            ' The database step runs only when the add returns a company; Nothing counts as a
            ' failed save.
            If Not res Is Nothing Then
                Dim ids As Integer = res.companyid
                res.CreateCompanyDatabase(res)
                lblSaveResults.Text = "Save Successful"
                cleaner()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
                worker.Start()
            End If
            ' The reset runs after both success and failure, but an exception skips it, leaving
            ' the form editable for a retry.
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessfull"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Error")
        End Try

    End Sub

    Private Sub cleaner()
        txtname.Text = ""
    End Sub

    ''' <summary>
    ''' Sets the marker when the name is empty and clears it otherwise.
    ''' </summary>
    Private Sub myerrors()
        If txtname.Text = "" Then
            ErrorProvider1.SetError(txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(txtname, "")
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            ' Any caption other than "E&xit" counts as Cancel, which discards the typed name.
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

End Class
