' When a row in the expense list is clicked, the handler awaits GetLvExpenseObject, which copies
' each selected companyexpenses object into the form's edit controls and into form-level fields
' such as transid, omid and customerAcc. An expense linked to an ocean master fills the customer
' panel. An expense whose account name mentions transport or driver fills the car-number panel
' instead. Both branches reload the container lists. Afterwards the main panel is locked and the
' buttons are relabelled for Edit and Cancel.
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Imports Stimulsoft.Report.CrossTab.Design
Imports Stimulsoft.Report.Components
Imports System.Data.Odbc
Imports DGVPrinterHelper
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows
Imports ComponentFactory
Imports Stimulsoft
Imports BrightIdeasSoftware
Imports Janus
Imports FreightUI.ClosedXML.Excel
Imports Stimulsoft.Report

Partial Public Class UIExpenseChequePayments
    Inherits Form

    ''' <summary>
    ''' The result is "OK" whether the body completes or the outer Catch runs, so a caller cannot
    ''' tell success from failure by the return value.
    ''' </summary>
    Private Async Function GetLvExpenseObject() As Task(Of String)

        Try

            ' Awaiting the delay makes the method yield once before the selection is read, with
            ' the rest resuming on the UI thread.
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected, each pass overwrites the same controls and fields, so
            ' the last selected item is what remains shown.
            For Each item As companyexpenses In Me.lvAccountsCur.SelectedObjects
                btnPayVoucher.Enabled = True

                Try
                    With txtAmount
                        .Visible = True
                    End With

                    Dim myexp As companyexpenses = item

                    With Me
                        .cboCurrency.Text = myexp.Currency.currencysymbol
                        .cboExpDescription.Text = myexp.myexpensedescription.chargecombo
                        .txtAmount.Text = myexp.expenseamount
                        .cboRecipient.Text = myexp.recipient.CompleteName
                        .cust = myexp.myexpensedescription.Account.accountName
                        .customerAcc = myexp.myexpensedescription.Account.accountName
                        .transid = myexp.companyexpensesid
                        .transNo = myexp.transtype
                        .omid = myexp.myoceanmaster.oceanmasterid

                        ' Billable follows omid alone: an expense with oceanmasterid 0 leaves the
                        ' box unchecked, while any positive id checks it.
                        If .omid > 0 Then
                            .chkbxBillable.Checked = True
                        Else
                            .chkbxBillable.Checked = False
                        End If
                        .txtHouseBL.Text = myexp.myoceanmaster.billoflading
                        .txtPettycashDescription.Text = myexp.DescribeExpense
                        .txtVoucherNo.Text = myexp.VourcherNo
                        .cboCashTransfer.Text = myexp.CrAccount.AccountCombo
                        .cboCashBank.Text = myexp.abank.Name
                        .txtChequeNo.Text = myexp.cheque.Number

                        myexp = Nothing

                    End With


                    With Me

                        If .omid > 0 Then

                            .pnlCustomerAccount.Visible = True

                            Dim clientexp As companyexpenses = New companyexpenses

                            ' The freshly constructed object only serves to make the call; the
                            ' object returned by selectExpensecustomer replaces it.
                            clientexp = clientexp.selectExpensecustomer(.transid)
                            .txtClientName.Text = clientexp.TransCustomer.name & " [ " & clientexp.TransCustomer.clientnumber & " ]"
                            .txtHouseBL.Text = clientexp.myoceanmaster.billoflading

                            With Me.pnlCarNumbers
                                .Visible = False
                            End With


                            If .omid > 0 Then
                                Me.fill_ListviewContainer()
                            End If

                            .loadTransactionContainerList()

                        End If

                        '' if expense is to transprt/driver

                        If Me.customerAcc.ToLower.Contains("transport") Or Me.customerAcc.ToLower.Contains("driver") Then

                            ' The account test ignores case, so an account named "Driver
                            ' Allowances" matches. This branch can hide the customer panel that
                            ' the ocean master branch just showed.
                            .pnlCustomerAccount.Visible = False
                            Dim traexp As companyexpenses = New companyexpenses
                            traexp.companyexpensesid = .transid
                            Dim transportexp As ArrayList = traexp.selectTransportExpenseList()

                            With Me.pnlCarNumbers
                                .Visible = True
                            End With

                            ' The list is read by position, indexes 0 to 8 in the order below. A
                            ' non-empty list with fewer than nine entries throws, and the per-item
                            ' Catch reports it.
                            If transportexp.Count > 0 Then


                                Me.CboCarNumber.Text = transportexp.Item(0)
                                Me.cboDriver.Text = transportexp.Item(1)
                                Me.cboDestination.Text = transportexp.Item(2)
                                Me.transCustID = transportexp.Item(3)
                                Me.txtBLNo.Text = transportexp.Item(4)
                                Me.cboTransClient.Text = transportexp.Item(5)
                                Me.cboOrigin.Text = transportexp.Item(6)
                                Me.ohid = transportexp.Item(7)
                                ' omid is overwritten from the transport record, so the container
                                ' check below uses that value, not the ocean master id set
                                ' earlier.
                                .omid = transportexp.Item(8)

                            End If

                            If .omid > 0 Then
                                Me.fill_ListviewContainer()
                            End If

                            .loadTransactionContainerList()

                        Else

                            Me.pnlCarNumbers.Visible = False

                        End If


                        Me.btnDelete.Enabled = True
                        .btnAdd.Text = "&Edit"
                        .btnExit.Text = "&Cancel"

                    End With


                Catch ex As Exception
                    ' A failure on one item is shown as a warning, and the loop moves on to the
                    ' next selected item.
                    System.Windows.Forms.MessageBox.Show(ex.Message, "Expense", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                End Try

            Next

            ' The main panel is disabled and the buttons relabelled even when nothing is selected
            ' and the loop did not run.
            With Me.pnlMain
                .Enabled = False

            End With

            ' Inside the loop Delete is enabled for every processed item regardless of Accounts;
            ' this step enables it only when Accounts is True.
            If Accounts = True Then
                Me.btnDelete.Enabled = True
            End If

            With Me.btnAdd
                .Text = "&Edit"

            End With

            With Me.btnExit
                .Text = "&Cancel"

            End With

            Return "OK"

        Catch ex As Exception
            ' Errors outside the per-item handler are swallowed here without any message.
            Return "OK"
        End Try
    End Function

    ''' <summary>
    ''' The returned string is awaited but not used.
    ''' </summary>
    Private Async Sub lvAccountsCur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvAccountsCur.Click

        Await GetLvExpenseObject()

    End Sub

End Class
