''' <summary>
''' Gives a Windows form for composing and sending one plain-text email, with an optional single
''' attachment, to a client or a shipping agent picked from a combo box. The Send handler checks the
''' To, Bcc and Cc boxes and the subject, then fills shared fields: three address collections,
''' subject, body and a new MailMessage. A BackgroundWorker runs SendMail, which reads those fields,
''' adds the attachment and settings values, sends through SmtpClient, and reports back through
''' Is_Success and ErrMsg. The UI thread waits for the worker, shows the result, and then disposes
''' the attachment, message and client in its Finally block.
''' </summary>
Public Class FrmSendMails

    ''' <summary>
    ''' Picks which list the form offers: 1 loads clients, and any other value (2 by default) loads
    ''' shipping agents.
    ''' </summary>
    Private mailgroup As Integer = 2
    Private MailAddSt As String = ""
    ''' <summary>
    ''' Scratch split results and the collections below are reused across the To, Bcc and Cc checks;
    ''' each collection is cleared before refilling, so nothing is left over from an earlier send.
    ''' </summary>
    Private MailAddColl() As String
    Private ToMailCollection As New Net.Mail.MailAddressCollection
    Private BccMailCollection As New Net.Mail.MailAddressCollection
    Private CcMailCollection As New Net.Mail.MailAddressCollection

    Private MailSubject As String = ""
    Private MailBody As String = ""
    Private DResult As DialogResult
    Private MMessage As Net.Mail.MailMessage
    Private AttDoc As Net.Mail.Attachment
    Private FInfo As IO.FileInfo
    Private SMTP_Client As Net.Mail.SmtpClient

    ''' <summary>
    ''' Written by SendMail on the worker thread and read by the UI thread after the worker
    ''' finishes; ErrMsg keeps the last exception message to show on failure.
    ''' </summary>
    Private Is_Success As Boolean = False
    Private ErrMsg As String = ""

    Dim winfolder As String = Environment.SystemDirectory

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the mail group after InitializeComponent, so the Load handler sees it when choosing the
    ''' combo source.
    ''' </summary>
    Public Sub New(em As Short)
        Call InitializeComponent()
        Me.mailgroup = em
    End Sub

    ''' <summary>
    ''' Fills cboTo from the list that matches mailgroup; cboTo_SelectionChangeCommitted relies on
    ''' this to cast the selected item to the right type.
    ''' </summary>
    Private Sub FrmSendMails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Me.mailgroup = 1 Then
            Me.lblMailgroup.Text = "Select Client:"
            Dim lc As New loadsticombos
            lc.loadclients(Me.cboTo)
        Else
            Me.lblMailgroup.Text = "Select Agent:"
            Dim lc As New loadsticombos
            lc.loadagents(Me.cboTo)

        End If

        Me.Cursor = Cursors.WaitCursor
        ResetControl()
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Returns every input box and the attachment area to an empty, editable state; clearing a
    ''' non-empty body raises TextBoxMail_TextChanged, which disables Send until text is typed
    ''' again.
    ''' </summary>
    Private Sub ResetControl()
        TextBoxTo.ResetText()
        TextBoxTo.Refresh()
        TextBoxBcc.ResetText()
        TextBoxBcc.Refresh()
        TextBoxCc.ResetText()
        TextBoxCc.Refresh()
        TextBoxSubject.ResetText()
        TextBoxSubject.Refresh()
        TextBoxMail.ResetText()
        TextBoxMail.Refresh()

        TextBoxMail.Font = New Font("Tahoma", 9, FontStyle.Regular)

        SetReadOnly(False)
        LabelDocName.Text = "Attachment Not Found."
        LinkLabelAdd.Enabled = True
        LinkLabelRemove.Visible = False
    End Sub
    ''' <summary>
    ''' Only the read-only flag depends on SetValue; the background colours are set the same either
    ''' way, with To given a cream tint.
    ''' </summary>
    Private Sub SetReadOnly(ByVal SetValue As Boolean)
        TextBoxTo.ReadOnly = SetValue
        TextBoxTo.BackColor = Color.FromArgb(255, 254, 240)

        TextBoxBcc.ReadOnly = SetValue
        TextBoxBcc.BackColor = Color.White

        TextBoxCc.ReadOnly = SetValue
        TextBoxCc.BackColor = Color.White

        TextBoxSubject.ReadOnly = SetValue
        TextBoxSubject.BackColor = Color.White

        TextBoxMail.ReadOnly = SetValue
        TextBoxMail.BackColor = Color.White
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClear.Click
        Me.Cursor = Cursors.WaitCursor

        ResetControl()
        TextBoxTo.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ButtonSend_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSend.Click
        Try
            SetMailSettings()
            ' Runs after SetMailSettings; an empty SMTP server value is treated as missing
            ' settings and stops the send before any address is checked.
            If (Get_SMPTServer.Trim.Length = 0) Then
                MessageBox.Show("Mail Setting File Not Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            '-------------------------To Mail Address Check
            If (TextBoxTo.Text.Trim.Length = 0) Then
                MessageBox.Show("To Mail Address Cannot Be Empty.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                cboTo.Focus()
                Return
            Else
                MailAddSt = TextBoxTo.Text.Trim.ToLower
                MailAddColl = MailAddSt.Split(";")
                ToMailCollection.Clear()
                Dim i As Short = 0
                Dim j As Short = 0
                For Each val As String In MailAddColl
                    ' The trimmed length is converted to Boolean, so any non-zero length counts as
                    ' true.
                    If (val.Trim.Length) Then
                        j = val.Length
                        If (IsValidEMailAddress(val.Trim)) Then
                            ToMailCollection.Add(val)
                        Else
                            MessageBox.Show("Invalid Email Format Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            TextBoxTo.SelectionStart = i
                            TextBoxTo.SelectionLength = j
                            TextBoxTo.Focus()
                            Return
                        End If
                    End If
                    i = i + val.Length + 1
                Next
            End If
            '-------------------------Bcc
            BccMailCollection.Clear()
            If (TextBoxBcc.Text.Trim.Length > 0) Then
                MailAddSt = TextBoxBcc.Text.Trim.ToLower
                MailAddColl = MailAddSt.Split(";")

                Dim i As Short = 0
                Dim j As Short = 0
                For Each val As String In MailAddColl
                    If (val.Trim.Length) Then
                        j = val.Length
                        If (IsValidEMailAddress(val.Trim)) Then
                            BccMailCollection.Add(val)
                        Else
                            MessageBox.Show("Invalid Email Format Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            TextBoxBcc.SelectionStart = i
                            TextBoxBcc.SelectionLength = j
                            TextBoxBcc.Focus()
                            Return
                        End If
                    End If
                    i = i + val.Length + 1
                Next
            End If
            '-------------------------Cc
            CcMailCollection.Clear()
            If (TextBoxCc.Text.Trim.Length > 0) Then
                MailAddSt = TextBoxCc.Text.Trim.ToLower

                MailAddColl = MailAddSt.Split(";")

                Dim i As Short = 0
                Dim j As Short = 0
                For Each val As String In MailAddColl
                    If (val.Trim.Length) Then
                        j = val.Length
                        If (IsValidEMailAddress(val.Trim)) Then
                            CcMailCollection.Add(val)
                        Else
                            MessageBox.Show("Invalid Email Format Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            TextBoxCc.SelectionStart = i
                            TextBoxCc.SelectionLength = j
                            TextBoxCc.Focus()
                            Return
                        End If
                    End If
                    i = i + val.Length + 1
                Next
            End If
            '-------------------------Subject
            If (TextBoxSubject.Text.Trim.Length = 0) Then
                ' An empty subject needs the user's consent; Yes sends with "No Subject", and No
                ' returns focus to the subject box without sending.
                DResult = MessageBox.Show("Do You Want To Seand Mail Without Subject ?", "Mail", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If (DResult = DialogResult.Yes) Then
                    MailSubject = "No Subject"
                Else
                    TextBoxSubject.Focus()
                    Return
                End If
            Else
                MailSubject = TextBoxSubject.Text.Trim
            End If

            ' Locks the form while sending so no field or attachment can change while the worker
            ' reads the shared fields.
            Me.Cursor = Cursors.WaitCursor
            ButtonSend.Enabled = False
            ButtonClear.Enabled = False
            SetReadOnly(True)
            LinkLabelAdd.Enabled = False
            LinkLabelRemove.Enabled = False

            ' The message and Is_Success must be ready before RunWorkerAsync, because SendMail
            ' fills MMessage and only sets Is_Success to True at the very end.
            MMessage = New Net.Mail.MailMessage()
            MailBody = TextBoxMail.Text
            Is_Success = False
            With BWorker
                .WorkerReportsProgress = False
                .WorkerSupportsCancellation = False
                .RunWorkerAsync()
            End With
            ' Keeps the form responsive by pumping messages until the worker stops, so the result
            ' shown below reflects SendMail's outcome.
            While BWorker.IsBusy
                Application.DoEvents()
            End While

            If (Is_Success = True) Then
                MessageBox.Show("Mail(s) Delivered Successfully.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(ErrMsg.ToString, "Mail", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Mail Sender.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ButtonSend.Enabled = True
            ButtonClear.Enabled = True
            Me.Cursor = Cursors.Default
        Finally
            SetReadOnly(False)

            If AttDoc IsNot Nothing Then AttDoc.Dispose()
            AttDoc = Nothing
            LabelDocName.Text = "Attachment Not Found."
            LinkLabelAdd.Enabled = True
            LinkLabelRemove.Visible = False
            LinkLabelRemove.Enabled = True

            If MMessage IsNot Nothing Then MMessage.Dispose()
            MMessage = Nothing
            If SMTP_Client IsNot Nothing Then SMTP_Client.Dispose()
            SMTP_Client = Nothing

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonMailSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmMailSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on a pool thread, so SendMail must only touch fields and not controls.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SendMail()
    End Sub
    ''' <summary>
    ''' Builds the message from the fields the Send handler prepared, then sends it with settings
    ''' values for host, port, credentials and SSL. Each recipient is re-created from its Address
    ''' alone. Any exception is caught and stored in ErrMsg rather than thrown, so the worker always
    ''' finishes normally.
    ''' </summary>
    Private Sub SendMail()
        Try
            Dim NCredential As Net.NetworkCredential
            Is_Success = False

            With MMessage
                If (Not AttDoc Is Nothing) Then
                    .Attachments.Add(AttDoc)
                End If

                'Bcc

                If (BccMailCollection.Count > 0) Then
                    For i As Integer = 0 To BccMailCollection.Count - 1
                        .Bcc.Add(New Net.Mail.MailAddress(BccMailCollection.Item(i).Address.ToString))
                    Next i
                End If

                .BodyEncoding = System.Text.Encoding.UTF8
                .Body = MailBody

                If (CcMailCollection.Count > 0) Then
                    For i As Integer = 0 To CcMailCollection.Count - 1
                        .CC.Add(New Net.Mail.MailAddress(CcMailCollection.Item(i).Address.ToString))
                    Next i
                End If

                .From = New Net.Mail.MailAddress(Get_EMail.ToString, Get_DisplayName.ToString)
                .IsBodyHtml = False
                ' The message is sent as plain text with high priority and UTF-8 subject and body,
                ' whatever the user typed.
                .Priority = Net.Mail.MailPriority.High

                If (ToMailCollection.Count > 0) Then
                    For i As Integer = 0 To ToMailCollection.Count - 1
                        .To.Add(New Net.Mail.MailAddress(ToMailCollection.Item(i).Address.ToString))
                    Next i
                End If

                .SubjectEncoding = System.Text.Encoding.UTF8
                .Subject = MailSubject
            End With

            SMTP_Client = New Net.Mail.SmtpClient

            ' Explicit credentials are used instead of the Windows login, so the user ID and
            ' password from settings must be valid for the server.
            NCredential = New Net.NetworkCredential(Get_UserID, Get_Password)
            With SMTP_Client
                .Host = Get_SMPTServer
                .Port = CInt(Get_PortOUT)
                .UseDefaultCredentials = False
                .Credentials = NCredential
                .EnableSsl = Get_SSLMode
            End With

            SMTP_Client.Send(MMessage)
            Is_Success = True
        Catch ex As Exception
            Is_Success = False
            ErrMsg = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. After a success it calls the Clear handler, which empties the body,
    ''' so Send becomes disabled again right after being enabled here.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        ButtonSend.Enabled = True
        ButtonClear.Enabled = True
        If (Is_Success = True) Then
            ButtonClear_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Drops the chosen attachment and shows the Add link again; only one attachment can be held at
    ''' a time.
    ''' </summary>
    Private Sub LinkLabelRemove_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelRemove.LinkClicked
        LabelDocName.Text = "Attachment Not Found."
        LinkLabelAdd.Enabled = True
        LinkLabelRemove.Visible = False
        If AttDoc IsNot Nothing Then AttDoc.Dispose()
        AttDoc = Nothing
    End Sub

    ''' <summary>
    ''' Opens a file picker with the image filter chosen by default (FilterIndex is 1-based, so 2 is
    ''' the second entry). A cancelled dialog leaves FileName empty and returns early. Otherwise the
    ''' file is wrapped as a generic octet-stream attachment, and Add is disabled until it is
    ''' removed or sent.
    ''' </summary>
    Private Sub LinkLabelAdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAdd.LinkClicked
        Try
            Dim Fname As String = ""

            With OpenFile
                .CheckFileExists = True
                .CheckPathExists = True
                .FileName = ""
                .Filter = "All Files (*.*)|*.*|Image Files (*.bmp,*.gif,*.jpg,*.png)|*.bmp;*.gif;*.jpg;*.jpeg;*.png|Acrobat Files (*.pdf)|*.pdf|Compress Files (*.zip,*.rar)|*.zip;*.rar"
                .FilterIndex = 2
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = False
                .Title = "Select File TO Attach."
                .ShowDialog(Me)

                Fname = .FileName
            End With
            If (Fname.Trim.Length = 0) Then
                Return
            End If
            FInfo = My.Computer.FileSystem.GetFileInfo(Fname.Trim)
            AttDoc = New Net.Mail.Attachment(Fname, "application/octet-stream")
            LabelDocName.Text = FInfo.Name.ToString & " File Added."
            LinkLabelAdd.Enabled = False
            LinkLabelRemove.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mail", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected record's email into the To box and puts the display text in the caption;
    ''' the cast type follows mailgroup, and any error is ignored, leaving both unchanged.
    ''' </summary>
    Private Sub cboTo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTo.SelectionChangeCommitted
        Try
            If Me.mailgroup = 1 Then
                Dim eml = CType(Me.cboTo.SelectedItem, LansaVex.client).email
                Me.TextBoxTo.Text = eml
                Me.Text = "Mail To " + Me.cboTo.Text
            Else
                Dim eml = CType(Me.cboTo.SelectedItem, LansaVex.shippingagent).email
                Me.TextBoxTo.Text = eml
                Me.Text = "Mail To " + Me.cboTo.Text

            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Send is enabled only while the body has text, so an empty message cannot be sent.
    ''' </summary>
    Private Sub TextBoxMail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMail.TextChanged
        If Me.TextBoxMail.Text.Length = 0 Then
            Me.ButtonSend.Enabled = False
        Else
            Me.ButtonSend.Enabled = True
        End If
    End Sub


End Class
