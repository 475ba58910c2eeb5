' Lets the user pick a client, lists that client's debit notes, and builds a report for the note
' they click (or for the last chosen note, via Button1). Choosing a client sets clientID and fills
' lvDebitNotes. Clicking a note sets debitNId and runs report(). Each loader then fills one
' dataset table through the shared MySqlDataAdapter1, replacing its SelectCommand before calling
' Fill. Signed must be resolved before sysUser runs, because sysUser passes it to the stored
' procedure.
Imports LansaVex

Public Class UIClientDebitNote
    Dim mycon As New conn
    ''' <summary>
    ''' Name shown as the signer; set in report() and sent as the pname parameter by sysUser.
    ''' </summary>
    Dim Signed As String = ""
    ''' <summary>
    ''' Set when a client is chosen; used to filter both the debit note list and the report's client
    ''' table.
    ''' </summary>
    Dim clientID As Integer
    ''' <summary>
    ''' Set by clicking a note; stays 0 until then, so Button1 before any click queries with id 0.
    ''' </summary>
    Dim debitNId As Integer

    Private Sub UIClientDebitNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim stiLoadCombos As New loadsticombos
        stiLoadCombos.loademployees(cboEmployees)

        stiLoadCombos.loadclients4Payment(cboClient)
    End Sub

    ''' <summary>
    ''' Fills every report table, then refreshes the viewer. Any exception is swallowed, so a
    ''' failure leaves the viewer unchanged.
    ''' </summary>
    Private Sub report()
        Try
            companydetails()
            ClientDetails()
            DebitNoteDetails()

            ' With no employee chosen, the signer falls back to myUserFullName.
            If cboEmployees.Text = "" Then
                Signed = myUserFullName
            Else
                Signed = cboEmployees.Text
            End If

            ' Runs only after Signed is set, since its query parameter reads that field.
            sysUser()
            currency()

            ' Refreshed last so the viewer reads tables that are already filled.
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    Sub currency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Cleared first so repeated reports do not stack currency rows.
            dsFreight.dtCurrency.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn

                    .CommandText = "select currencyname from currency"

                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Closes the connection in Finally, whether or not Fill succeeded.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub sysUser()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        dsReports.dtLetterUser.Clear()
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn

                    .CommandText = "selectemployeetitle"

                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pname", Signed)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If

            MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmt As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect Then

                With cmt
                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"

                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = cmt
            End If
            ' Cleared just before Fill so each report shows one fresh set of company rows.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally

            If cmt.Connection IsNot Nothing Then cmt.Connection.Close()
            cmt.Dispose()
        End Try
    End Sub
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' Combo items are cast to client, so any other item type throws here.
        clientID = CType(cboClient.SelectedItem, client).clientid


        ClientDBNote()
    End Sub

    Private Sub ClientDBNote()
        ' Placeholder note used only to run the lookup; its client carries just clientID, with the
        ' other fields left blank.
        Dim dbn As New debitnote(0, Nothing, 0D, Nothing, Nothing, Date.MinValue, 0D, 0D)
        Dim noteClient As New client(clientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
        Dim clientDBNotes As ArrayList


        lvDebitNotes.Items.Clear()
        Try
            dbn.client = noteClient
            ' The result is treated as a list of debitnote objects for the chosen client; an empty
            ' list leaves the view cleared.
            clientDBNotes = dbn.selectdebitnote()

            If clientDBNotes.Count = 0 Then
                Exit Sub
            End If

            ' Reuses dbn as the loop variable, so each element is cast to debitnote.
            For Each dbn In clientDBNotes

                Dim lvDbn = New ListViewItem(CStr(dbn.debitnoteid))
                ' Day, month and year are separated by spaced slashes.
                lvDbn.SubItems.Add(dbn.debitnotedate.ToString("dd / MM / yyyy"))
                lvDbn.SubItems.Add(dbn.client.name)
                lvDbn.SubItems.Add(dbn.debitnoteamount.ToString())
                lvDbn.SubItems.Add(CStr(dbn.client.clientid))

                ' Tag keeps the whole note object, although the click handler reads only the item
                ' text.
                lvDbn.Tag = dbn

                lvDebitNotes.Items.Add(lvDbn)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DebitNoteDetails()
        Dim cmp4 As New MySql.Data.MySqlClient.MySqlCommand
        dsInvoiceDetail.dtClientDebitNote.Clear()

        Try
            If mycon.connect Then

                With cmp4
                    .Connection = mycon._cn

                    .CommandText = "selectclientDNInvoices"

                    ' debitNId selects which note's invoices appear in the report.
                    .Parameters.AddWithValue("pdebitNoteid", debitNId)

                    .CommandType = CommandType.StoredProcedure

                End With

                MySqlDataAdapter1.SelectCommand = cmp4
            End If

            MySqlDataAdapter1.Fill(dsInvoiceDetail.dtClientDebitNote)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally

            If cmp4.Connection IsNot Nothing Then cmp4.Connection.Close()
            cmp4.Dispose()
        End Try
    End Sub

    Private Sub ClientDetails()
        Dim cmp5 As New MySql.Data.MySqlClient.MySqlCommand

        dsInvoice.dtClient.Clear()


        Try
            If mycon.connect Then

                With cmp5
                    .Connection = mycon._cn

                    .CommandText = "select * from clients where clientid = @clientid"

                    ' Sent as a bound parameter rather than joined into the SQL text.
                    .Parameters.AddWithValue("@clientid", clientID)

                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmp5
            End If


            MySqlDataAdapter1.Fill(dsInvoice.dtClient)
        Catch ex As Exception

        Finally
            If cmp5.Connection IsNot Nothing Then cmp5.Connection.Close()
            cmp5.Dispose()
        End Try


    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        report()
    End Sub

    Private Sub lvDebitNotes_Click(sender As Object, e As EventArgs) Handles lvDebitNotes.Click
        Try
            ' SelectedItems(0) throws when nothing is selected; the Catch below then skips the
            ' report.
            Dim item As ListViewItem = lvDebitNotes.SelectedItems(0)

            ' The first column holds the note id written by CStr, so CInt turns it back into the
            ' same number.
            debitNId = CInt(item.Text)

            report()
        Catch ex As Exception

        End Try
    End Sub
End Class
