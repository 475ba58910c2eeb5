' Lets the user choose a house bill of lading for an estimate, view that estimate's charge lines
' and cancel or close the estimate. Houses can be found by one ETA date, by an ETA period or by a
' master bill of lading. Each lookup clears cboHseBL, queries a norrarix instance built from
' mostly empty arguments, then fills the combo with the returned objects. The edit constructor
' fills the header from passed values and puts the buttons into update mode. btnExit's caption
' decides whether closing also deletes the estimate.
Imports LansaVex

Partial Public Class UINewEstimate
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Edit-mode constructor: sets edit to True, hides GroupBox2 and the credit labels, and shows
    ''' estid as the invoice number.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, ByVal hseBL As String, ByVal estid As Integer, ByVal pclient As String, ByVal invdate As Date, ByVal clid As Integer, ByVal valDate As Date)
        InitializeComponent()
        ' Me is required because VB names are case-insensitive, so the parameter hseid hides the
        ' hseID field.
        Me.hseID = hseid
        EstimateID = estid
        ClientID = clid
        lblhousebillofLading.Text = hseBL
        txtInvoiceNumber.Text = CStr(estid)
        dtpInvoiceDate.Value = invdate
        dtpValidityDate.Value = valDate
        btnFinalOK.Text = "&Update Estimate"
        btnAdd.Enabled = True
        GroupBox2.Visible = False
        edit = True
        btnExit.Text = "E&xit"
        lblCredits.Visible = False
        lblCredits1.Visible = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The caption acts as the mode flag. The edit constructor sets it to "E&xit", so an
        ' estimate opened for editing is never deleted here.
        If btnExit.Text = "&Cancel Estimate" Then
            ' Only EstimateID carries a real value; the other arguments are empty or Nothing.
            Dim myestimate As New estimate(EstimateID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, False, "", "", False)
            Dim ans As Integer
            ans = myestimate.deleteestimate()
            ' Controls are reset and the form closes only on a return of 1. Any other value leaves
            ' the form open.
            If ans = 1 Then
                cboHseBL.Enabled = True
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                GroupBox2.Enabled = False
                btnFinalOK.Enabled = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If


    End Sub
    Private Sub loadestimatedetails()
        Dim myestimatedetail As estimatedetail
        Try
            ' The wrapped estimate carries EstimateID, which selectestimatedetail uses to pick the
            ' rows to return.
            myestimatedetail = New estimatedetail(0, 0, 0, 0, New estimate(EstimateID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, False, "", "", False), Nothing, 1, "", 0, Nothing)
            Dim alist As ArrayList
            alist = myestimatedetail.selectestimatedetail()
            ' A Nothing result leaves lvResults untouched and skips the total calculation.
            If alist Is Nothing Then Exit Sub
            For Each myest As estimatedetail In alist
                ' Item text is the charge name and type joined by "  |  ", for example "Freight  |
                ' X".
                Dim lst As New ListViewItem(myest.mycharge.chargename & "  |  " & myest.mycharge.type)
                ' SubItems 1 to 11 follow this order: amount, levy, tax, total, client, house,
                ' charge id, type, tax table id, detail id and description. Code that reads them
                ' by index depends on it.
                lst.SubItems.Add(myest.chargeamount)
                lst.SubItems.Add(myest.ChargeLevy)
                lst.SubItems.Add(myest.chargetax)
                lst.SubItems.Add(myest.totalCharge)
                lst.SubItems.Add(ClientID)
                lst.SubItems.Add(hseID)
                lst.SubItems.Add(myest.mycharge.chargeid)
                lst.SubItems.Add(myest.mycharge.type)
                lst.SubItems.Add(myest.mycharge.taxTable.taxTableID)
                lst.SubItems.Add(myest.estimatedetailid)
                lst.SubItems.Add(myest.ChargeDescription)
                lvResults.Items.Add(lst)


            Next
            ' Totals are recalculated once, after every row has been added.
            calc_total_amounttax()
        Catch ex As Exception
            ' Rows added before an exception stay in the list.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub
    Private Sub loadcharges()
        Dim mydata As New loadsticombos
        mydata.LoadBillableCharges(cboChargeDescription)
    End Sub
    ''' <summary>
    ''' The two panels are mutually exclusive, so only one search mode shows at a time.
    ''' </summary>
    Private Sub rbBL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBL.CheckedChanged
        If rbBL.Checked Then
            pnlBillOfLading.Visible = True
            pnlETA.Visible = False
        Else
            pnlETA.Visible = True
            pnlBillOfLading.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The lookup runs when the calendar drop-down closes.
    ''' </summary>
    Private Sub dtpETA_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpETA.CloseUp
        selectBillLading()
    End Sub
    Private Sub selectBillLading()
        Try
            ' Clearing first means a Nothing or empty result leaves the combo empty rather than
            ' stale.
            cboHseBL.Items.Clear()
            Dim mynorrarix As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim alist As ArrayList
            Dim myETA As Date
            myETA = dtpETA.Value.Date
            alist = mynorrarix.selectETABillLading(myETA)
            ' A Nothing result exits with no message, while an empty list shows one.
            If alist Is Nothing Then Exit Sub

            If alist.Count = 0 Then
                MsgBox("No House found for this ETA", MsgBoxStyle.Information, "")
                Exit Sub
            Else
                ' Nothing in this form hides PictureBox1 again once a lookup has shown it.
                PictureBox1.Visible = True
                For Each myhouse As norrarix In alist
                    cboHseBL.Items.Add(myhouse)
                Next
                ' These strings name properties of norrarix and are resolved by name at run
                ' time, so renaming those properties does not raise a compile error.
                cboHseBL.DisplayMember = "housecombo"


                cboHseBL.ValueMember = "norrarixid"

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as selectBillLading, but over the dates from dtpFrom to dtpTo. The order of the
    ''' two dates is not checked.
    ''' </summary>
    Private Sub selectBillLadingbyETAPeriod()
        Try

            cboHseBL.Items.Clear()
            Dim mynorrarix As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim alist As ArrayList
            alist = mynorrarix.selectETAPeriodBOL(dtpFrom.Value.Date, dtpTo.Value.Date)
            If alist Is Nothing Then Exit Sub

            If alist.Count = 0 Then
                MsgBox("No House found for this Period", MsgBoxStyle.Information, "")
                Exit Sub
            Else
                PictureBox1.Visible = True
                For Each myhouse As norrarix In alist
                    cboHseBL.Items.Add(myhouse)
                Next
                cboHseBL.DisplayMember = "housecombo"


                cboHseBL.ValueMember = "norrarixid"

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Only a truly empty box is rejected. Whitespace-only text passes this check and is
        ' trimmed to "" before the query.
        If txtMasterBillofLading.Text = "" Then
            MBLError()
        Else
            selectBillLadingMBL()

        End If
    End Sub
    ''' <summary>
    ''' Setting an empty message clears the error icon beside the text box.
    ''' </summary>
    Private Sub MBLError()
        If txtMasterBillofLading.Text = "" Then

            Me.ErrorProvider1.SetError(Me.txtMasterBillofLading, "Please enter Master Bill of Lading")
        Else
            Me.ErrorProvider1.SetError(Me.txtMasterBillofLading, "")


        End If
    End Sub
    Private Sub selectBillLadingMBL()
        Try
            ' The wait cursor is restored on every exit path: empty result, success and exception.
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            Dim mynorrarix As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim alist As ArrayList
            Dim mymbl As String
            mymbl = txtMasterBillofLading.Text.Trim

            alist = mynorrarix.selectClientBillMBL(mymbl)
            ' Unlike the ETA lookups, this one gives no message when nothing is found.
            If alist Is Nothing OrElse alist.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub

            Else
                PictureBox1.Visible = True
                For Each myhouse As norrarix In alist
                    cboHseBL.Items.Add(myhouse)
                Next
                cboHseBL.DisplayMember = "housecombo"


                cboHseBL.ValueMember = "norrarixid"
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub
    Private Sub PortCallEstimate()
        ' Runs once for each checked package. Each pass builds a fresh package that copies only
        ' Shortages, then calls editPortCallEstimate with EstimateID.
        For Each myportcall As package In lvPortCallDischarge.CheckedObjects
            Dim packing As New package(0, Nothing, Nothing, "", "", "", 0, "", "", decimal.Zero, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, 0, 0, 0, Nothing, "", 0)
            With packing
                .Shortages = myportcall.Shortages
                .editPortCallEstimate(EstimateID)
            End With
        Next

    End Sub
End Class
