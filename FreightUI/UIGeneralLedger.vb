''' <summary>
''' Shows ledger transactions for a date range in a list view, as the general ledger, the bank
''' journal for all banks, or the bank journal for the one bank passed to the second constructor.
''' Every refresh goes through fillList, which picks the query from the radio buttons and bankID and
''' rebuilds the rows. Load, the date presets, the report button, both radio buttons and a
''' successful update or delete all lead there. Clicking a row copies its cells into the edit
''' controls and into transID and transNo, which UpdateInfo and the delete handler then send to
''' LansaVex.transaction. cleaner resets that shared state and the buttons after each action.
''' </summary>
Public Class UIGeneralLedger
    ''' <summary>
    ''' Taken from column 1 of the clicked row; cleaner sets it back to zero.
    ''' </summary>
    Private transID As Integer = 0
    ''' <summary>
    ''' Holds column 2 of the clicked row (description plus receipt number) and is used only for the
    ''' transfer check.
    ''' </summary>
    Private AccountName As String
    ''' <summary>
    ''' Taken from column 6 of the clicked row and sent with transID on update and delete.
    ''' </summary>
    Private transNo As Integer = 0
    ''' <summary>
    ''' Zero means no specific bank; a positive value narrows the bank journal to that bank in
    ''' fillList.
    ''' </summary>
    Private bankID As Integer = 0
    Private bankName As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Ties the form to one bank; the label shown here is hidden again by fillList unless the bank
    ''' journal is selected.
    ''' </summary>
    Public Sub New(ByVal bnkID As Integer, ByVal bnkName As String)

        ' This call is required by the designer.
        InitializeComponent()
        bankID = bnkID
        bankName = bnkName
        lblBankName.Visible = True
        lblBankName.Text = bankName


    End Sub
    Private Sub UIGeneralLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs after either constructor, so bankName is already set when the caption is
        ' built.
        If bankID > 0 Then
            rbBankJournal.Text = "Bank Journal ( " & bankName & " )"
        Else
            rbBankJournal.Text = "Bank Journal"
        End If
        Call Me.fillList()
    End Sub
    ''' <summary>
    ''' Each preset sets both pickers and clicks the report button, which refills the list through
    ''' fillList; cleaner then runs for every choice, including text that matches no preset, so any
    ''' half-finished edit is dropped.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim ii As Integer
        Dim mm As Integer
        Dim dte_start As Date
        Dim dte_end As Date
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            mm = 1
            ' DaysInMonth gives the month's last day, e.g. 30 for April or 29 for a leap-year
            ' February.
            ii = Date.DaysInMonth(Now.Year, Now.Month)
            dte_start = New Date(Now.Year, Now.Month, 1)
            dte_end = New Date(Now.Year, Now.Month, ii)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            mm = 1
            ii = Date.DaysInMonth(Now.Year, Now.Month)
            dte_start = New Date(Now.Year, Now.Month, 1)
            ' Ends at today, unlike This month, which runs to the month's last day.
            dte_end = Date.Today
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim oneDay As TimeSpan = New TimeSpan(1)
            dte_start = Now.Date
            dte_start = dte_start.Subtract(oneDay)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_start
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            mm = 1
            Dim lastmonth As Integer = Now.Month - 1
            Dim year As Integer
            ' In January the previous month computes as 0, so it wraps to December of the previous
            ' year, and DaysInMonth then gives 31 for the end date.
            If (lastmonth = 0) Then
                lastmonth = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            dte_start = New Date(year, lastmonth, 1)
            ii = Date.DaysInMonth(year, lastmonth)
            dte_end = New Date(year, lastmonth, ii)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            dte_start = New Date(Now.Year, 1, 1)
            dte_end = New Date(Now.Year, 12, 31)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            dte_start = New Date(Now.Year - 1, 1, 1)
            dte_end = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            dte_start = New Date(Now.Year, 1, 1)
            dte_end = Date.Today
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            dte_start = New Date(Now.Year - 1, 1, 1)
            ' Same calendar day one year back; from 29 February, AddYears(-1) lands on 28
            ' February.
            dte_end = Date.Today.AddYears(-1)
            dtpfrom.Value = dte_start
            dtpto.Value = dte_end
            btnReport.PerformClick()
        End If
        cleaner()
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the range ordered by moving the to date forward: from 10 March with to 5 March
            ' makes to 10 March.
            If (dtpto.Value < dtpfrom.Value) Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirrors the from handler, but here the from date is pulled back to the to date.
            If (dtpto.Value < dtpfrom.Value) Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillList()
        Dim tempTransNo As Integer = 0
        Dim transNumber As Integer = 0
        Try
            ' The list is rebuilt from scratch each time, using only the date part of both
            ' pickers.
            Me.lvLedger.Items.Clear()
            Dim objtransaction As New LansaVex.transaction
            Dim genlist As New ArrayList
            ' Three queries: all banks' journal when no bank was given, that bank's journal when
            ' bankID is positive, otherwise the general ledger.
            If rbBankJournal.Checked And bankID = 0 Then
                lblBankName.Visible = False
                genlist = objtransaction.SelecttransactionsBank(Me.dtpfrom.Value.Date, Me.dtpto.Value.Date)
            ElseIf bankID > 0 And rbBankJournal.Checked Then
                lblBankName.Visible = True
                genlist = objtransaction.SelecttransactionsBank(Me.dtpfrom.Value.Date, Me.dtpto.Value.Date, bankID)
            Else
                lblBankName.Visible = False
                genlist = objtransaction.Selecttransactions(Me.dtpfrom.Value.Date, Me.dtpto.Value.Date)
            End If
            If genlist.Count > 0 Then

                For Each tran As LansaVex.transaction In genlist
                    ' Column order (0 date, 1 ID, 2 description and receipt, 3 accounts and bank,
                    ' 4 debit, 5 credit, 6 number, 7 receipt, 8 description, 9 amount) is what
                    ' lvLedger_Click reads back by index, so both must change together.
                    Dim li As New ListViewItem(tran.transDate)
                    li.SubItems.Add(tran.transactionID)

                    li.SubItems.Add(tran.transDescription & " " & tran.receiptNumber)
                    li.SubItems.Add(tran.DrAccountItem.AccountItemName & " " & tran.CrAccountItem.AccountItemName & " (" & tran.bank.Name & ")")
                    ' A zero balance is shown as a blank cell rather than 0.
                    If tran.DrAccountItem.AccountItemBalance = 0 Then
                        li.SubItems.Add("")
                    Else
                        li.SubItems.Add(tran.DrAccountItem.AccountItemBalance)

                    End If
                    If tran.CrAccountItem.AccountItemBalance = 0 Then
                        li.SubItems.Add("")

                    Else
                        li.SubItems.Add(tran.CrAccountItem.AccountItemBalance)

                    End If
                    li.SubItems.Add(tran.transNumber)

                    li.SubItems.Add(tran.receiptNumber)

                    li.SubItems.Add(tran.transDescription)
                    li.SubItems.Add(tran.transAmount)
                    transNumber = tran.transNumber
                    ' Each row is compared with the previous row's transNumber: numbers 5, 5, 7
                    ' give blue, black, blue, so only the first row of each run is blue and the
                    ' query's order decides the runs.
                    If transNumber = tempTransNo Then
                        li.UseItemStyleForSubItems = True
                        li.ForeColor = Color.Black
                    Else
                        li.UseItemStyleForSubItems = True
                        li.ForeColor = Color.Blue
                    End If
                    lvLedger.Items.Add(li)
                    tempTransNo = tran.transNumber

                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvLedger_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvLedger.Click
        btnEdit.Text = "&Edit"
        Dim li As ListViewItem
        ' Reads the first selected row back using the column indexes written in fillList.
        li = lvLedger.SelectedItems.Item(0)
        AccountName = li.SubItems(2).Text
        transNo = CType(li.SubItems(6).Text, Integer)
        Me.txtReceiptNo.Text = li.SubItems(7).Text
        Me.dtpDate.Value = li.Text
        transID = CType(li.SubItems(1).Text, Integer)
        Me.txtDescription.Text = li.SubItems(8).Text
        Me.txtAmt.Text = li.SubItems(9).Text
        li = Nothing
        ' Edit and delete are enabled only when column 2 contains transfer in any letter case.
        If AccountName.ToLower.Contains("transfer") Then
            btnDelete.Enabled = True
            btnEdit.Enabled = True
        Else
            btnDelete.Enabled = False
            btnEdit.Enabled = False
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Call Me.fillList()
    End Sub

    Private Sub btnTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransaction.Click
        addBankDeposit.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' The button's caption is its state: Edit unlocks the panel and becomes Update; Update
        ' saves only when amount and description are non-empty, otherwise the form stays in Update
        ' mode.
        Select Case btnEdit.Text
            Case "&Edit"
                pnlEdit.Enabled = True
                btnEdit.Text = "&Update"
                ' Delete stays disabled while the edit panel is open.
                btnDelete.Enabled = False

            Case "&Update"
                If Me.txtAmt.Text.Length > 0 And Me.txtDescription.Text.Length > 0 Then
                    UpdateInfo()
                    btnEdit.Text = "&Edit"
                    pnlEdit.Enabled = False
                    lvLedger.Enabled = True
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Builds a transaction from the edit controls plus transID and transNo and calls
    ''' Edittransaction; on success the form is reset and the list reloaded so the new values show.
    ''' </summary>
    Public Sub UpdateInfo()

        Dim objtran As New LansaVex.transaction
        Try

            objtran.receiptNumber = txtReceiptNo.Text
            objtran.transAmount = CType(Me.txtAmt.Text, Decimal)
            objtran.transDate = Me.dtpDate.Value.Date
            objtran.transactionID = Me.transID
            objtran.transNumber = Me.transNo
            objtran.transDescription = txtDescription.Text
            If (objtran.Edittransaction()) Then
                MsgBox("Updated", MsgBoxStyle.Information, "Update")
                cleaner()
                fillList()
            Else
                MsgBox("Not Updated", MsgBoxStyle.Critical, "Error")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If MsgBox("Are you sure you want to delete this transaction", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Only the ID (first argument) and transNo (eighth) are passed; the other
                ' constructor arguments are left out.
                Dim objtran As New LansaVex.transaction(transID, , , , , , , transNo)
                If objtran.Deletetransaction = True Then
                    MsgBox("Delete Successful", MsgBoxStyle.Information, "Delete Successful")
                    ' The stored IDs are cleared before the reload, so the removed row is no
                    ' longer targeted.
                    cleaner()
                    fillList()
                Else
                    MsgBox("Delete unsuccessful", MsgBoxStyle.Information, "Delete")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lvLedger.Enabled = True
        cleaner()
    End Sub
    ''' <summary>
    ''' Returns the form to idle: clears the edit fields and stored IDs and disables edit, delete
    ''' and the panel until a row click enables them again.
    ''' </summary>
    Private Sub cleaner()
        btnEdit.Text = "&Edit"
        txtAmt.Text = ""
        txtDescription.Text = ""
        txtReceiptNo.Text = ""
        transID = 0
        transNo = 0
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        pnlEdit.Enabled = False
        lvLedger.Enabled = True
    End Sub

    Private Sub rbGeneralLedger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbGeneralLedger.CheckedChanged
        ' Runs when the button is checked or unchecked, reloading for the current mode.
        fillList()
    End Sub

    Private Sub rbBankJournal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBankJournal.CheckedChanged
        fillList()
    End Sub

    Private Sub lnkBankStatement_LinkClicked(sender As Object, e As EventArgs) Handles lnkBankStatement.LinkClicked
        ' Opens the bank transactions form through showForm.
        Dim frm As New UIBankTransactions()
        showForm(frm)
    End Sub
    ''' <summary>
    ''' Shows a form as an MDI child of MainForm1, closing the active child first when it has the
    ''' same Name.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            ' With no active child, ActiveMdiChild is Nothing and reading Name throws
            ' NullReferenceException; the Catch handles only that case by showing the form, and
            ' any other exception leaves it unshown.
            If (MainForm1.ActiveMdiChild.Name = formname.Name) Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            ' Runs in Finally so it pairs with SuspendLayout above on every path.
            Me.ResumeLayout()
        End Try

    End Sub
End Class
