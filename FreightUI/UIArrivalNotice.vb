' Finds house bills of lading, either from a master bill of lading or from a typed house B/L, and
' prints or emails an arrival notice for the chosen house. The combo events store the house's B/L,
' consignee name and email, and the signing employee in form fields. ShowReport then reads those
' fields and fills three report tables: company details, delivery-note rows from a stored
' procedure keyed on hseBL, and the employee's title. hseBL must hold the house's B/L before
' ShowReport runs. After each render hseBL is cleared, so the next render takes its B/L from the
' combo again.
Imports LansaVex

Public Class UIArrivalNotice
    Dim Signed As String = ""
    Dim mycon As New conn
    Dim myhseid As Integer
    Dim hseBL As String = ""
    Dim mycontainer As String
    Private myclientid As Integer
    Private empID As Integer
    Private empname As String = ""
    Private clientname As String = "Customer"


    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' A blank master bill stops here, before any lookup or cursor change.
        If txtMasterBillofLading.Text = "" Then Exit Sub
        selectBillLadingMBL()
    End Sub
    Private Sub selectBillLadingMBL()
        Try
            Cursor = Cursors.WaitCursor
            ' The house list is cleared before the search, so results from earlier searches are
            ' not kept.
            cboHseBL.Items.Clear()


            ' This norrarix is built only so that selectClientBillMBL can be called on it.
            Dim mynorrarix As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Dim myhouse As String = txtMasterBillofLading.Text.Trim
            Dim norrarixs As ArrayList = mynorrarix.selectClientBillMBL(myhouse)
            ' When nothing matches, the combo stays empty and PictureBox1 stays as it was; it is
            ' shown only when there are matches.
            If norrarixs.Count = 0 Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            PictureBox1.Visible = True
            For Each norrarixz As norrarix In norrarixs
                cboHseBL.Items.Add(norrarixz)
            Next
            ' Items are norrarix objects, so DisplayMember and ValueMember name properties of
            ' norrarix.
            cboHseBL.DisplayMember = "housecomboconsignee"
            cboHseBL.ValueMember = "norrarixid"
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboHseBL_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboHseBL.KeyUp
        Dim sql As String = ""
        Try
            ' The search runs only once more than four characters are typed. It acts only when
            ' exactly one house matches, so a partial B/L with several matches changes nothing.
            If cboHseBL.Text.Length > 4 Then
                Dim myhouse As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                Dim myhouses As ArrayList = myhouse.searchnorrarixBoL(cboHseBL.Text)
                If myhouses.Count = 1 Then
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                    For Each myhousez As norrarix In myhouses
                        cboHseBL.Items.Add(myhousez)
                        ' The combo text becomes the B/L, two spaces and the consignee in
                        ' parentheses; for example, B/L "ABC123" with consignee "X" gives "ABC123
                        ' ( X )".
                        cboHseBL.Text = myhousez.billoflading & "  ( " & myhousez.consignee.name & " )"
                        myhouse = myhousez
                        mycontainer = myhouse.oceanmaster.containernumber
                        ' These fields let the typed match work like a picked item: ShowReport
                        ' reads hseBL, and myhseid and mycontainer keep the house and its
                        ' container.
                        myhseid = myhousez.norrarixid
                        hseBL = myhousez.billoflading
                    Next
                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "norrarixid"
                    Dim myinvoice1 As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, Nothing, Nothing, 0, 0, Date.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
                    Dim myClient1 As New client(myhouse.consignee.clientid, myhouse.consignee.name, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
                    myinvoice1.client = myClient1
                    myinvoice1.norrarix = myhouse
                    ' myclientid takes the consignee's client id through the client built from the
                    ' house.
                    myclientid = myClient1.clientid
                    ' ShowReport refills the tables and RefreshReport redraws ReportViewer2 from
                    ' them.
                    ShowReport()
                    ReportViewer2.RefreshReport()
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub
    Public Sub fillArrivalNotice()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' The table is cleared first, so rows from an earlier house don't mix with this one.
            DsSolutionReport.dtDeliveryNote.Clear()
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "rptArrivalNotice1"
                    .CommandType = CommandType.StoredProcedure
                    ' The stored procedure takes only the B/L, so hseBL must be set before this
                    ' runs.
                    .Parameters.AddWithValue("pbilloflading", hseBL)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                MySqlDataAdapter1.Fill(DsSolutionReport.dtDeliveryNote)
            End If
        Catch ex As Exception
            MessageBox.Show("Error loading arrival notice: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Connection is Nothing when connect failed, because it is assigned only after a
            ' successful connect; the check avoids closing Nothing.
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            ' The company table is cleared before each fill, so repeated renders hold one copy of
            ' the company rows.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub

    Private Sub sysUser()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand
        dsReports.dtLetterUser.Clear()
        Try
            If mycon.connect Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectemployeetitle1"
                    .CommandType = CommandType.StoredProcedure
                    ' empID is 0 until an employee is picked in cboEmployees.
                    .Parameters.AddWithValue("pEmpId", empID)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            ' Rows for the chosen employee replace those of an earlier render, because the table
            ' was cleared above.
            MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
        Catch ex As Exception

        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Private Sub UIArrivalNotice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim mloadsticombos As New loadsticombos
        ' cboEmployees is filled once at load; cboEmployees_SelectedIndexChanged later reads
        ' employee objects from it.
        mloadsticombos.loademployees(cboEmployees)
        ReportViewer2.RefreshReport()

    End Sub
    Private Sub ShowReport()
        ' Company details and the employee's title are loaded around the arrival-notice rows, so
        ' all three tables match the current selection.
        companydetails()

        If cboEmployees.Text = "" Then
            Signed = myUserFullName
        Else
            Signed = cboEmployees.Text
        End If
        fillArrivalNotice()
        sysUser()

    End Sub

    Private Sub btnNote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNote.Click
        Try
            ' A B/L of three characters or fewer, including the empty value left by the last
            ' render, is replaced by the combo's current house or text.
            If hseBL.Length > 3 Then
                ShowReport()
            Else
                hseBL = SelectedHouseBL()
                ShowReport()
            End If
            ' Clearing hseBL here makes the next render read the combo again instead of reusing
            ' this B/L.
            hseBL = ""
            ReportViewer2.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboHseBL.SelectedIndexChanged
        ' Every item added to cboHseBL is an norrarix, and these casts rely on that.
        myhseid = CType(cboHseBL.SelectedItem, norrarix).norrarixid
        hseBL = CType(cboHseBL.SelectedItem, norrarix).billoflading
        ' lblClientEmail is the address that KryptonButton1 checks and mails to, so picking a
        ' house sets the recipient.
        lblClientEmail.Text = CType(cboHseBL.SelectedItem, norrarix).consignee.email
        ' clientname is the greeting name in the email body; it stays "Customer" until a house is
        ' picked.
        clientname = CType(cboHseBL.SelectedItem, norrarix).consignee.name
    End Sub
    Private Sub cboEmployees_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployees.SelectedIndexChanged
        Try
            ' If the cast fails, the exception is caught, and empID and empname keep their earlier
            ' values.
            empID = CType(cboEmployees.SelectedItem, employee).employeeid
            empname = CType(cboEmployees.SelectedItem, employee).Fullname
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The picked house's bill of lading, or the combo's text when no house is picked.
    ''' </summary>
    Private Function SelectedHouseBL() As String
        ' The TypeOf check avoids a failed cast when only typed text is in the combo.
        If TypeOf cboHseBL.SelectedItem Is norrarix Then Return CType(cboHseBL.SelectedItem, norrarix).billoflading
        Return cboHseBL.Text
    End Function

    Private Function GenerateReport() As Byte()
        Try
            ' hseBL is cleared after every render, so a later render without a new selection falls
            ' back to the selected item's B/L, or to cboHseBL.Text when nothing is selected.
            If hseBL.Length > 3 Then
                ShowReport()
            Else
                hseBL = SelectedHouseBL()
                ShowReport()
            End If

            hseBL = ""

            ' The report definition is read from a Reports folder under exeFolder.
            Dim reportPath As String = IO.Path.Combine(exeFolder, "Reports\rptArriveNoteClient1.rdlc")
            Dim localReport As New Microsoft.Reporting.WinForms.LocalReport
            localReport.ReportPath = reportPath

            ' Bind the report data sources
            localReport.DataSources.Clear()
            localReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsSolutionReport_dtDeliveryNote", DsSolutionReport.dtDeliveryNote.DefaultView))
            localReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsFreight_dtCompanyDetails", dsFreight.dtCompanyDetails.DefaultView))
            localReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsReports_dtLetterUser", dsReports.dtLetterUser.DefaultView))

            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = ""
            Dim streamid As String() = Nothing
            Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            ' Render with "PDF" gives the whole report as one byte array; the out arguments take
            ' the MIME type, extension, stream ids and warnings.
            Dim bytes As Byte() = localReport.Render(
                "PDF", Nothing, mimeType, encoding, extension, streamid, warnings)
            Return bytes
        Catch ex As Exception
            MessageBox.Show("Error generating report: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the user sees the error and the caller gets Nothing instead of PDF bytes.
            Return Nothing
        End Try
    End Function
    Private Sub SendEmail(recipientEmail As String, reportBytes As Byte())
        Try
            Dim smtpServer As String = "mail.freightmail.example"
            Dim smtpPort As Integer = 587
            Dim smtpUser As String = "info@freightmail.example"
            Dim smtpPassword As String = "yourpassword"

            Dim mailMessage As New System.Net.Mail.MailMessage()
            mailMessage.From = New System.Net.Mail.MailAddress(smtpUser)
            mailMessage.To.Add(recipientEmail)
            mailMessage.Subject = "Arrival Notice Report"
            mailMessage.Body = "Please find the attached Arrival Notice report."

            ' Attach the report
            Dim reportAttachment As New System.Net.Mail.Attachment(
                New System.IO.MemoryStream(reportBytes),
                "ArrivalNotice.pdf",
                "application/pdf"
            )
            mailMessage.Attachments.Add(reportAttachment)

            Dim smtpClient As New System.Net.Mail.SmtpClient(smtpServer)
            smtpClient.Port = smtpPort
            smtpClient.Credentials = New System.Net.NetworkCredential(smtpUser, smtpPassword)
            smtpClient.EnableSsl = True

            smtpClient.Send(mailMessage)

            MessageBox.Show("Email sent successfully to " & recipientEmail, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Error sending email: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        ' The address is trimmed only for this check.
        If IsValidEMailAddress(lblClientEmail.Text.Trim) = False Then
            MessageBox.Show("Please Fill Correct eMail Address.",
                                "Mail Setting", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The body is built before GenerateReport runs and clears hseBL, so it names the B/L held
        ' at the moment of the click.
        Dim smessage As String = $"Hello {clientname}{vbCrLf}Please find the attached Arrival Notice for {hseBL}{vbCrLf}Best Regards{vbCrLf}{empname}{vbCrLf}{vbCrLf}{mycompanyname}"
        ' GenerateReport is called here and renders the PDF again from the current selection; its
        ' bytes are passed on with the body text.
        SendEmailUsingMailKit(lblClientEmail.Text, GenerateReport, smessage)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' AddClients opens as a modal dialog, so this form waits until it is closed.
        AddClients.ShowDialog()
    End Sub
End Class
