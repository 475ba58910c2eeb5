' Fills Stimulsoft combo boxes with lookup data, computes Sunday-to-Saturday week ranges, and
' sends HTML mail over SMTP. Each loader builds a blank entity from placeholder constructor
' arguments, calls its select method, adds every returned object as an item, and then names the
' display and value properties. The two mail functions validate the address, call
' Main.SetMailSettings, build an HTML message wrapped in a greeting and signature, attach an
' existing file as PDF, and send synchronously. The attachment and client go into the AttDoc and
' SMTP_Client fields rather than locals. Loader errors are swallowed, so a combo can be left empty
' or partly filled.
Imports System.Net.Mail
Imports Stimulsoft.Controls
Imports LansaVex
Partial Public Class loadsticombos

    ''' <summary>
    ''' The entity is built with placeholder values only so that selectSubaccountcategory can be
    ''' called on it. The member names set after the loop must match property names of the item type
    ''' exactly. Any exception leaves the combo cleared.
    ''' </summary>
    Public Sub loadSubAccountCategories(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New subaccountcategory(0, "", Nothing)
            Dim dataList As ArrayList

            ' Clearing first keeps repeated calls from stacking duplicate entries.
            cbo.Items.Clear()
            dataList = objClass.selectSubaccountcategory
            For Each o As subaccountcategory In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "SubAccountCategoryName"
            cbo.ValueMember = "SubAccountcategoryId"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadExaminationStatus(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New trackingRelExam(Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, "", Nothing, False, Date.MinValue, Nothing, 0, 0, Date.MinValue, Nothing, "", 0, 0, 0, Date.MinValue, "", False, "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.SelectExaminationTrackingStatus

            For Each o As trackingRelExam In dataList
                cbo.Items.Add(o)
            Next

            ' Display and value both use relNotes, so the selected value is the same text the user
            ' sees.
            cbo.DisplayMember = "relNotes"
            cbo.ValueMember = "relNotes"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadunitmeasures(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New chargeunitmeasure(0, "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectchargeunitmeasures
            For Each o As chargeunitmeasure In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "chargeunitmeasurename"
            cbo.ValueMember = "chargeunitmeasureid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub GetLastWeekDates(ByRef stDate As Date, ByRef endDate As Date)
        ' The offset is minus the weekday number (Sunday 0 through Saturday 6), so Today plus the
        ' offset is the Sunday that starts the current week. It is held as a Double to suit
        ' DateAdd.
        Dim dayOfWeek As Double = 0

        Select Case Today.DayOfWeek
            Case System.DayOfWeek.Monday
                dayOfWeek = -1
            Case System.DayOfWeek.Tuesday
                dayOfWeek = -2
            Case System.DayOfWeek.Wednesday
                dayOfWeek = -3
            Case System.DayOfWeek.Thursday
                dayOfWeek = -4
            Case System.DayOfWeek.Friday
                dayOfWeek = -5
            Case System.DayOfWeek.Saturday
                dayOfWeek = -6
            Case System.DayOfWeek.Sunday
                dayOfWeek = 0
        End Select

        ' The offset makes the range end on the Saturday before this week's Sunday and start six
        ' days earlier. On a Wednesday the offset is -3, so endDate is today minus 4 (Saturday)
        ' and stDate is today minus 10 (Sunday). On a Sunday the offset is 0, so endDate is
        ' yesterday (Saturday) and stDate is today minus 7 (Sunday).
        endDate = DateAdd(DateInterval.Day, -1 + dayOfWeek, Today)
        stDate = DateAdd(DateInterval.Day, -7 + dayOfWeek, Today)
    End Sub

    Public Sub GetThisWeekDates(ByRef stDate As Date, ByRef endDate As Date)
        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so these differences step back to Sunday
        ' and forward to Saturday. On a Thursday (4), stDate is today minus 4 and endDate is today
        ' plus 2. The weekday comes from Now but the base is Today, so a call right at midnight
        ' could mix two dates.
        stDate = DateAdd("d", System.DayOfWeek.Sunday - Now.DayOfWeek, Today)


        endDate = DateAdd("d", System.DayOfWeek.Saturday - Now.DayOfWeek, Today)
    End Sub

    Public Sub loadproducts(ByRef cbo As StiComboBox)
        Try
            Dim objClass As New productold(0, "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectproduct
            For Each o As productold In dataList
                cbo.Items.Add(o)
            Next

            ' Items stay productold objects, and these two names choose which of their properties
            ' are shown and returned as the value.
            cbo.DisplayMember = "name"
            cbo.ValueMember = "productid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadordertypes(ByRef cbo As StiComboBox)
        Try
            Dim objClass As New orderType(0, "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectorderType
            For Each o As orderType In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "ordertype"
            cbo.ValueMember = "ordertypeid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadIncomeAccountTypes(ByVal cbo As StiComboBox, ByVal curId As Integer)
        Try
            Dim objClass As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            ' curId is handed straight to selectIncomeAccounts, and this loader only passes it on.
            dataList = objClass.selectIncomeAccounts(curId)
            ' The list holds accountItem objects, not account objects. If any element is of
            ' another type, the cast throws, the catch swallows it, and the combo keeps only the
            ' items added so far.
            For Each o As accountItem In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadAssetAccountTypes(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectAssetAccounts()
            For Each o As accountItem In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadLiabilityAccountTypes(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.SelectLiabilityAccounts
            For Each o As accountItem In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the income loader, with curId passed through to selectBankAccountAccounts.
    ''' </summary>
    Public Sub loadBankAccountAccounts(ByVal cbo As StiComboBox, ByVal curId As Integer)
        Try
            Dim objClass As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectBankAccountAccounts(curId)
            For Each o As accountItem In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadExpensesAccountTypes(ByVal cbo As StiComboBox)
        Try
            Dim objClass As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = objClass.selectExpensesAccounts()
            For Each o As accountItem In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On an invalid address, Exit Function returns the Boolean default, False, after a warning
    ''' box. A Nothing sendTo throws at Trim, before the Try, so the exception reaches the caller.
    ''' </summary>
    Public Function SendMailOneAttachment(ByVal sendTo As String, ByVal Subject As String, ByVal Body As String, Optional ByVal AttachmentFile As String = "") As Boolean
        'Send to 
        If IsValidEMailAddress(sendTo.Trim) = False Then
            MessageBox.Show("Invalid Email Format Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        Try
            ' This runs before any Main.Get_ value is read for the sender, credentials or server.
            Main.SetMailSettings()
            Dim sendMessage As New MailMessage
            Dim mailAuth As System.Net.NetworkCredential
            With sendMessage
                'Prepare Message
                .[To].Add(sendTo)
                .From = New MailAddress(Main.Get_EMail.ToString, Main.Get_DisplayName.ToString)
                .Subject = myCompany + " - " + Subject
                ' Body is placed into the HTML unencoded, so any markup from the caller is
                ' rendered as is.
                .Body = "Hello " & "<br/>" & Body & "<br/>" & " Regards " & "<br/>" & "<br/>" & myUserFullName & "<br/><br/>" & "For " & myCompany
                .IsBodyHtml = True
                .SubjectEncoding = System.Text.Encoding.UTF8

                'Attachment file
                If FileExists(AttachmentFile) = True Then
                    AttDoc = New Net.Mail.Attachment(AttachmentFile, System.Net.Mime.MediaTypeNames.Application.Pdf)
                    .Attachments.Add(AttDoc)
                End If
            End With

            'Credentials
            SMTP_Client = New SmtpClient
            mailAuth = New System.Net.NetworkCredential(Main.Get_UserID, Main.Get_Password)
            With SMTP_Client
                .Host = Main.Get_SMPTServer
                .Port = Main.Get_PortOUT
                .UseDefaultCredentials = False
                .Credentials = mailAuth 'The System.Net.ICredentialsByHost to be used to authenticate the sender.
                .EnableSsl = Main.Get_SSLMode

            End With

            ' Send is synchronous, so the calling thread waits until the server accepts the
            ' message or the send fails.
            SMTP_Client.Send(sendMessage)

            Return True
        Catch exMail As Exception
            MessageBox.Show(exMail.Message)
            'Inner Exeption
            Dim ie As Exception = exMail.InnerException
            While (ie IsNot Nothing)
                MsgBox(ie.Message)
                ie = ie.InnerException
            End While
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same validation, message layout, attachment rule, SMTP setup and return values as
    ''' SendMailOneAttachment, so a change to one is not applied to the other.
    ''' </summary>
    Public Function SendMailExpensRequest(ByVal sendTo As String, ByVal Subject As String, ByVal Body As String, Optional ByVal AttachmentFile As String = "") As Boolean
        'Send to 
        If IsValidEMailAddress(sendTo.Trim) = False Then
            MessageBox.Show("Invalid Email Format Found.", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        Try
            Main.SetMailSettings()
            Dim sendMessage As New MailMessage
            Dim mailAuth As System.Net.NetworkCredential
            With sendMessage
                'Prepare Message
                .[To].Add(sendTo)
                .From = New MailAddress(Main.Get_EMail.ToString, Main.Get_DisplayName.ToString)
                .Subject = myCompany + " - " + Subject
                .Body = "Hello " & "<br/>" & Body & "<br/>" & " Regards " & "<br/>" & "<br/>" & myUserFullName & "<br/><br/>" & "For " & myCompany
                .IsBodyHtml = True
                .SubjectEncoding = System.Text.Encoding.UTF8

                'Attachment file
                If FileExists(AttachmentFile) = True Then
                    AttDoc = New Net.Mail.Attachment(AttachmentFile, System.Net.Mime.MediaTypeNames.Application.Pdf)
                    .Attachments.Add(AttDoc)
                End If
            End With

            'Credentials
            SMTP_Client = New SmtpClient
            mailAuth = New System.Net.NetworkCredential(Main.Get_UserID, Main.Get_Password)
            With SMTP_Client
                .Host = Main.Get_SMPTServer
                .Port = Main.Get_PortOUT
                .UseDefaultCredentials = False
                .Credentials = mailAuth 'The System.Net.ICredentialsByHost to be used to authenticate the sender.
                .EnableSsl = Main.Get_SSLMode

            End With

            SMTP_Client.Send(sendMessage)

            Return True
        Catch exMail As Exception
            MessageBox.Show(exMail.Message)
            'Inner Exeption
            Dim ie As Exception = exMail.InnerException
            While (ie IsNot Nothing)
                MsgBox(ie.Message)
                ie = ie.InnerException
            End While
            Return False
        End Try
    End Function

    Private Function FileExists(ByVal FileFullPath As String) As Boolean
        ' VB's Trim turns Nothing into an empty string, so a null path also gives False. A path
        ' with invalid characters makes FileInfo throw, and the caller's Try catches that.
        If Trim(FileFullPath) = "" Then
            Return False
        Else
            Dim fInfo As New System.IO.FileInfo(FileFullPath)
            Return fInfo.Exists
        End If
    End Function

    ''' <summary>
    ''' The signature fits SmtpClient.SendCompleted, and UserState is read as a string token. A
    ''' cancelled send with no error prints both the cancel line and "Message sent." mailSent is set
    ''' True on every outcome, so it means the send finished, not that it succeeded.
    ''' </summary>
    Public Shared Sub SendCompletedCallback(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Get the unique identifier for this asynchronous operation.
        Dim token As String = CStr(e.UserState)

        If e.Cancelled Then
            Console.WriteLine("[{0}] Send canceled.", token)
        End If
        If e.Error IsNot Nothing Then
            Console.WriteLine("[{0}] {1}", token, e.Error.ToString())
        Else
            Console.WriteLine("Message sent.")
        End If
        mailSent = True
    End Sub

    ''' <summary>
    ''' As an Async Sub it cannot be awaited. It returns to the caller at the first Await, and the
    ''' combo is filled later in the continuation. All failures are caught here.
    ''' </summary>
    Public Async Sub LoadClientsAsync(ByVal cbo As StiComboBox)
        Try
            ' Clearing DataSource first makes the combo show the Items collection filled below
            ' instead of a previously bound list.
            cbo.DataSource = Nothing
            cbo.Items.Clear()

            ' Of all the User values, only myuserid comes from the current session. The rest are
            ' fixed arguments.
            Dim objClass As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Date.MinValue, 0)
            Dim dataList As List(Of client) = Await objClass.selectclientAsync()

            ' When the list is Nothing or empty, the combo stays cleared and its display and value
            ' members are not set.
            If (dataList IsNot Nothing) AndAlso (dataList.Count > 0) Then
                For Each o As client In dataList
                    cbo.Items.Add(o)
                Next

                cbo.DisplayMember = "clientcombo"
                cbo.ValueMember = "clientid"
            Else
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the client loader, this one does not reset DataSource. Awaiting the result completes
    ''' once the charges are loaded, but the inner value it yields is Nothing because nothing is
    ''' returned. A thrown exception is swallowed and leaves a partly filled combo.
    ''' </summary>
    Public Async Function LoadBillableChargesAsync(ByVal cbo As StiComboBox) As Task(Of Task)
        Try
            Dim objClass As New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
            Dim dataList As ArrayList

            cbo.Items.Clear()
            dataList = Await objClass.selectBillableChargesAsync()
            For Each o As charge In dataList
                cbo.Items.Add(o)
            Next

            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"

        Catch ex As Exception

        End Try
    End Function

End Class
