' Builds a credit note against an existing client invoice on a Windows form. The eight-argument
' constructor takes the house, invoice, client and currency, shows the invoice number with an "A"
' suffix and locks the client choice. On load the currency and client lists are filled; when an
' invoice ID was passed in, the load step also brings in that invoice's credit note lines, the
' client's total amount due and the invoice's own amount due, then saves the first record and
' enables adding and applying. The exit button either closes the form or, when its caption reads
' "&Cancel Cr Note", deletes the invoice record and resets the entry controls.
Imports LansaVex
Imports LansaVex.conn
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Imports MailKit.Search
Imports Utils
Imports MailKit.Net.Smtp
Imports MimeKit
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Controls.Win.DataVisualization.Metrics

Partial Public Class UICreditNote
    Inherits System.Windows.Forms.Form

    Dim auser As New User(myuserid)
    Dim tottax As Decimal = Decimal.Zero
    Dim first_save As Boolean = True
    Dim edit As Boolean = False
    Dim flagSelect As Boolean = False
    Dim whtax As Decimal = Decimal.Zero
    Dim OceanhseID As Integer = 0
    Dim clName As String = ""
    Dim HBL As String = ""
    Dim hseBL1 As String = ""
    Dim cntNum As String = ""
    Dim Transport As String = ""
    Dim taxTableID As Integer = 0
    Dim oldAmt As Decimal = Decimal.Zero
    Dim taxable As Integer = 0
    Dim expAmount As Decimal = Decimal.Zero
    Dim chargeName As String = ""
    Dim ohse As New norrarix(0)
    Dim InvoiceID As Integer = 0
    ''' <summary>
    ''' Set by code outside this file.
    ''' </summary>
    Dim CreditNoteID As Integer = 0
    Dim CurrencySign As String = ""
    ''' <summary>
    ''' Set only by the eight-argument constructor and never cleared here, so it decides whether the
    ''' load step takes the edit path. InvoiceID can later be reset to 0 by the cancel branch.
    ''' </summary>
    Dim OldInvoiceID As Integer = 0
    Dim Editing As Boolean = False
    Dim exeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    Dim mycon As New conn
    Dim cb As New loadsticombos()
    Dim carNum As String = ""
    Dim accName As String = ""
    Dim clientBalance As Decimal = Decimal.Zero
    Dim totLevy As Double = 0.0
    Dim TotalInclusiveAmount As Decimal = Decimal.Zero
    Dim OldChargeID As Integer = 0

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Sub New(ByVal hID As Integer, ByVal cID As Integer, ByVal cName As String, ByVal msterID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        omid = msterID
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    '' Overload Call 
    Sub New(ByVal hseid As Integer, ByVal hseBL As String, ByVal invid As Integer, ByVal pclient As String, ByVal invdate As Date, ByVal pinvoice As String, ByVal pClientId As Integer, pCurrSign As String)
        ' This call is required by the Windows Form Designer. 
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.  
        OceanhseID = hseid
        InvoiceID = invid
        OldInvoiceID = invid
        ClientID = pClientId
        hseBL1 = hseBL
        ' The credit note number is the invoice number plus "A", so invoice "1200" shows as
        ' "1200A". InvNum keeps the plain number, which loadinvoicedetails uses to find the lines.
        txtInvoiceNumber.Text = pinvoice + "A"
        InvNum = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False
        clName = pclient
        lblClientname.Text = pclient
        CurrencySign = pCurrSign
        cboClient.Text = pclient
        cboClient.Enabled = False
        btnExit.Text = "Clo&se"
    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The button caption doubles as state: only this caption triggers a delete, and any other
        ' caption closes the form.
        If btnExit.Text = "&Cancel Cr Note" Then
            flagSelect = False
            Dim deleteInvoice As New clientinvoice(InvoiceID)
            ' The form resets only when the delete returns 1. Any other result leaves the invoice
            ' number, InvoiceID and buttons as they were.
            If deleteInvoice.deleteclientinvoice() = 1 Then
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                chkbxClearAll.Checked = False
                InvoiceID = 0
                btnFinalOK.Enabled = False
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub loadchargesCurrency()
        Dim mycharges As New loadsticombos

        ' Charges are filtered by the current CurrencyId, while loadcharges always passes currency
        ' 1.
        mycharges.loadInvoicecharges(cboChargeDescription, CurrencyId)
    End Sub

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    Private Sub ClientInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadcurrencies()
        loadClients()
        Try
            ' The order matters: loadTotalAmountDue writes txtAmount, and the invoice's own amount
            ' due is read before FirstInvoiceSave runs.
            If OldInvoiceID <> 0 Then
                'Edit Invoice
                loadinvoicedetails()
                loadTotalAmountDue()
                loadinvoicedetailAmountDue()
                FirstInvoiceSave()
                btnAdd.Enabled = True
                btnFinalOK.Enabled = True
                btnFinalOK.Text = "&Apply Credit Note"
            End If
        Catch ex As Exception
        End Try
        Try
            ' Runs after loadcurrencies, so the combo already holds the currency list when the
            ' sign is written into it.
            cboCurrency.Text = CurrencySign
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub

    Private Sub loadAccountReceivables()
        cb.loadAccountsReceivable(cboAccountsReceivable, CurrencyId)
    End Sub

    Private Sub loadTaxTables()
        cb.loadTaxTables(cboTaxTable, CurrencyId)
    End Sub

    Private Sub taxtableName()
        Try
            Dim mytaxTid As New taxtable(taxTableID)

            cboTaxTable.Text = mytaxTid.selecttaxTableNameById

        Catch jk As Exception
        End Try
    End Sub

    Private Sub loadClients()
        Try
            Dim clientCombos As New loadsticombos

            clientCombos.loadAllclients(cboClient)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub loadinvoicedetails()
        Try
            Dim cdetails As CreditNoteDetail
            ' Every ID in this object chain is zero; the only key given is InvNum, passed through
            ' the nested clientinvoice.
            cdetails = New CreditNoteDetail(0, 0, 0, 0, New LansaVex.creditnote(0, New clientinvoice(0, 0, Nothing, Nothing, Nothing, InvNum)))
            Dim listinvDetails As ArrayList = cdetails.selectCreditNoteInvoiceDetails

            lvInvoiceList.SetObjects(listinvDetails)

            ' Totals and tax are recomputed from the rows just placed in the list.
            calc_total_amounttax()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadinvoicedetailAmountDue()
        Try

            Dim selCNote As New clientinvoice(InvoiceID)
            ' The lookup returns a new object that replaces the shell built from InvoiceID alone.
            selCNote = selCNote.selectInvoiceByInvoiceId

            lblInvoiceAmountDue.Text = selCNote.amoundue
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadTotalAmountDue()
        Try

            ' Keyed only by ClientID. The result fills both the balance label and the default
            ' amount to credit.
            Dim selCNote As New clientinvoice(0, 0, Nothing, New client(ClientID))
            selCNote = selCNote.selectTotalAmountDue

            lblClientBalance.Text = selCNote.amoundue
            txtAmount.Text = selCNote.amoundue
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadInvoiceChargesDetails()

    End Sub

    Private Sub loadcharges()
        Dim mycharges As New loadsticombos

        mycharges.loadInvoicecharges(cboChargeDescription, 1)

    End Sub

    Private Sub myerrors()

        ' An empty message clears the error icon, so calling this again after the user corrects a
        ' field removes the earlier marks. Only emptiness is checked, not whether the amount is
        ' numeric.
        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            ErrorProvider1.SetError(cboChargeDescription, "")
        End If

        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If


    End Sub


End Class
