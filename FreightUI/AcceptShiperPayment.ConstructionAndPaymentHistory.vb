' Accepts payments and deposits from shipping agents. Constructing the form fills the shipper
' combo; the constructor that takes a shipper id also selects that shipper and loads its payment
' history into lvResults. Ticking the deposit checkbox switches to a narrow deposit layout, and
' unticking it restores the payment layout. myerrors flags empty payment fields through
' ErrorProvider1. fillListview reads shipperID, so it must be set before the history is loaded.
Imports LansaVex


Partial Public Class AcceptShiperPayment
    Inherits System.Windows.Forms.Form

    Private auser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, _
                       False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Private creditFlag As Boolean = False
    Private invoicetype As String = ""
    Dim HseFound As Boolean = False
    Dim depositpayment As Decimal = 0
    Dim _intoBankIdCheque As Integer = 0
    Dim _intoBankIDCash As Integer = 0
    Dim discounttotal As Decimal = 0
    Dim invoicediscount As Decimal = 0
    Dim CurRate As Decimal = 1, CurSymbol As String = "", curName As String = ""
    Dim masterID As Integer = 0
    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        loadshippingagents()
    End Sub
    Public Sub New(ByVal pshippingagentid As Integer, ByVal _shippingagentname As String)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        loadshippingagents()

        cboShipper.Text = _shippingagentname
        ' shipperID must be assigned before fillListview, which builds its history query from this
        ' id.
        shipperID = pshippingagentid
        fillListview()
        ' The paid label is reset only when the history has two or more rows; with zero or one row
        ' it keeps its current value.
        If lvInvoices.Items.Count > 1 Then lblAmountPaid.Text = 0
    End Sub
    Private Sub ChkboxDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxDeposit.CheckedChanged

        If chkboxDeposit.Checked = True Then

            txtPayNotes.Visible = False
            Label26.Visible = False
        Else

            txtPayNotes.Visible = True
            Label26.Visible = True
        End If
        ' Any exception in this block is caught and discarded, so the layout stays as far as it
        ' had changed.
        Try

            pnlMain.Enabled = True
            If chkboxDeposit.Checked = True Then
                ' At 405 pixels wide only the deposit fields show; the payment layout restores
                ' 826.
                Me.Width = 405
                Me.Text = "shippingagent Deposit"

                cboShipper.Visible = False

                lblCboClientName.Visible = False
                KryptonHeader1.Text = "Shipper Deposit"
                pnlAmountpaid.Visible = False
                txtAmountPaid.Enabled = False
                ' All three lists are emptied so no invoice or credit rows from the payment layout
                ' remain in deposit mode.
                lvInvoices.Items.Clear()

                lvResults.Items.Clear()
                lvCreditpayments.Items.Clear()
                pnlChange.Visible = False
                txtChange.Text = 0
                txtAmountPaid.Text = ""
                ErrorProvider1.SetError(txtChequeNumber, "")
                ErrorProvider1.SetError(txtAmountPaid, "")
                pnlAmountDue.Visible = False
                pnlContainerNo.Visible = True
                lblPayMode.Visible = False
                ' Deposit mode sets the pay mode to Cheque and hides the pay mode label.
                cboPayMode.Text = "Cheque"

                lblCredits.Text = 0
                lblPreviouscredit.Text = 0
            Else

                cboShipper.Visible = True
                lblCboClientName.Visible = True
                Me.Width = 826
                KryptonHeader1.Text = "Shipper Payments"
                Me.Text = "Shipper Payments"
                txtAmountPaid.Enabled = True
                pnlshippername.Visible = False

                pnlContainerNo.Visible = False
            End If

            If chkboxDeposit.Checked = True Then
                pnlPrevoiuscredits.Visible = False


                pnlAmountDue.Visible = False
            Else
                ' Unticking the box reloads the shipper combo with the payment-specific shipper
                ' list.
                loadshippingagents()
            End If

            If chkboxDeposit.Checked = True Then
                lblAmountDue.Text = ""
                pnlAmountDue.Visible = False
                pnlAmtToPay.Visible = False

            Else
            End If
            ' The credits label and amount are reset only in deposit mode with no shipper text.
            If cboShipper.Text = "" And chkboxDeposit.Checked = True Then
                lblCredits.Text = 0

                txtAmountPaid.Text = ""
            End If

        Catch ex As Exception

        End Try

    End Sub

    Sub loadallshippingagents()
        Dim k As New loadsticombos
        k.loadShippers(cboShipper)
    End Sub
    ''' <summary>
    ''' Uses loadShippers4Payment, the loader this form calls; loadallshippingagents uses
    ''' loadShippers instead.
    ''' </summary>
    Sub loadshippingagents()
        Dim k As New loadsticombos
        k.loadShippers4Payment(cboShipper)

    End Sub
    ''' <summary>
    ''' Only sets or clears error icons and stops nothing itself. Each valid field has its error
    ''' cleared, so fixed fields lose stale icons.
    ''' </summary>
    Private Sub myerrors()

        If cboPayMode.Text = "" Then


            ErrorProvider1.SetError(cboPayMode, "Please select mode of payment")
        Else
            ErrorProvider1.SetError(cboPayMode, "")

        End If
        ' A cheque number is required only while the cheque panel is visible.
        If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(txtChequeNumber, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(txtChequeNumber, "")
        End If
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If

    End Sub
    ''' <summary>
    ''' Builds an invoice carrying only the shipper id, attaches it to a payment object, and lists
    ''' the payments that selectshipperpayment returns. Any error is shown in a message box.
    ''' </summary>
    Private Sub fillListview()
        Try
            Dim shipinvoice As New shipperinvoice(0, 0, Nothing, New shippingagent(shipperID, "", "", "", "", "", "", "", ""), Nothing, "", Nothing, "", "", 0, 0, "", 0, 0)

            Dim shipmade As New shipperpaymentmade(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, 0, "", "")
            shipmade.invoice = shipinvoice

            Dim lstivmade As ArrayList
            lstivmade = shipmade.selectshipperpayment
            lvResults.Items.Clear()
            For Each ivm As shipperpaymentmade In lstivmade
                ' The loop stops at the first record with a zero invoice amount and shows a
                ' message; rows added before it stay. With an empty result the list just stays
                ' empty.
                If ivm.invoice.invoiceamount = 0 Then
                    lblMessage.Text = "This shippingagent has not been invoiced"
                    Exit For
                End If
                Dim lvitem As New ListViewItem(ivm.invoice.invoicenumber)
                With lvitem.SubItems
                    .Add(ivm.invoice.oceanmaster.billoflading)
                    .Add(ivm.invoice.invoiceamount)
                    .Add(ivm.amountdue)
                    .Add(ivm.amountpaid)
                    .Add(ivm.datepaid)
                    .Add(ivm.paymentmode)
                    .Add(ivm.cheque.Number)
                    ' The invoice, payment and ocean master ids go into trailing subitems so they
                    ' can be read back from a selected row.
                    .Add(ivm.invoice.shipperinvoiceid)
                    .Add(ivm.shipperpaymentid)
                    .Add(ivm.invoice.oceanmaster.oceanmasterid)
                    .Add(ivm.invoice.totalamountpaid)
                    .Add(ivm.paymentmode)
                    .Add(ivm.cheque.Number)
                    .Add(ivm.invoice.amoundue)
                End With
                lvResults.Items.Add(lvitem)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
