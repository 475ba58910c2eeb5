' Windows Forms editor for internal memos: it lists memos for a date range or for one memo id,
' loads a clicked memo into the edit panel, and saves it as new or updates it along with its
' recipients and an optional table of charge lines. Departments fill lvDepts at load. Ticking
' departments rebuilds lvStaffNew with their staff, and the ticked departments or staff become
' recipient rows once the memo row is written and memoID is known. Fields such as memoID,
' memoTypeID, bankID, CurrID and requestApproval are set by combo, checkbox and list events and
' read later by the save and update routines, so those choices must be made before saving.
' btnSaveMemo and btnCancel act on their current caption text.
Imports LansaVex
Imports Stimulsoft.Controls
Imports System.Deployment.Application
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
Public Class UIMemos
    ''' <summary>
    ''' Connection wrapper used by companydetails; its _cn is handed to the command and closed again
    ''' in Finally.
    ''' </summary>
    Dim mycon As New conn()
    Dim datefrom As Date
    Dim dateto As Date
    Dim pType As String
    Dim clientid As Integer = 0
    Dim bol As String = ""
    Dim vendorID As Integer = 0
    Dim chargeID As Integer = 0
    Dim ProjectID As Integer = 0
    Dim memoTypeID As Integer = 0
    ''' <summary>
    ''' Id of the memo in the editor; 0 means none is loaded. Set by the id constructor, by clicking
    ''' a result row and by saveMemo from addmemo, and read by save, update, delete, print and
    ''' recipient loading.
    ''' </summary>
    Dim memoID As Integer = 0
    ''' <summary>
    ''' Currency id sent with saves. It stays 1 until the user commits a currency choice, because
    ''' setting cboCurrency.Text at load does not raise SelectionChangeCommitted.
    ''' </summary>
    Dim CurrID As Integer = 1
    Dim FromDeptID As Integer = 0
    ''' <summary>
    ''' Status of the loaded memo, taken from result column 6; that column is empty unless the memo
    ''' requests approval.
    ''' </summary>
    Dim memoStatus As String = ""
    Dim ToDeptId As Integer = 0
    Dim ToStaffID As Integer = 0
    ''' <summary>
    ''' Recipient rows last read for the loaded memo, used to tick the matching entries in
    ''' lvStaffNew and lvDepts.
    ''' </summary>
    Dim arrToStaffList As ArrayList = Nothing
    Dim arrToDeptList As ArrayList = Nothing
    Dim bankID As Integer = 0
    Dim CurrencyRate As Decimal
    ''' <summary>
    ''' Exchange rate of the local currency, replaced at load when selectLocalCurrency succeeds and
    ''' otherwise left at 1.
    ''' </summary>
    Dim LocalRate As Decimal = 1
    ''' <summary>
    ''' Mirrors chkbxRequestApproval and is copied into RequestApproval on save and update.
    ''' </summary>
    Dim requestApproval As Boolean = False
    ''' <summary>
    ''' Detail row id of the last clicked lvTable line, read from its column 4 and used by
    ''' btnDelete_Click.
    ''' </summary>
    Dim itemID As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens the form on one memo: Load sees memoID above 0 and calls loadUsermemos, which fills
    ''' the editor when exactly one row comes back.
    ''' </summary>
    Public Sub New(ByVal vMemoID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        memoID = vMemoID
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(prj As String, vend As String, datFrom As Date, datTo As Date)

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub loadBanks()
        Dim ls As New loadsticombos
        ls.loadbanks(cboBank)
    End Sub
    Private Sub loadcurrencies()

        Dim lcur As New loadsticombos
        lcur.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Order matters here: departments must be listed before loadUsermemos, because loading a memo
    ''' ticks lvDepts rows by their department id column.
    ''' </summary>
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadBanks()
        loadcurrencies()
        TabTable.Visible = False
        ' Only these user groups see the cash request tab.
        If UserGroup = "Boss" Or UserGroup = "Accounts" Or UserGroup = "Accounts-Limited" Or UserGroup = "Accounting" Then
            tabCashRequest.Visible = True
        Else
            tabCashRequest.Visible = False
        End If
        Dim ls As New loadsticombos
        fillDepts()
        loadMemoTypes()
        If memoID > 0 Then
            loadUsermemos()

        End If
        ' A failure to read the local currency is ignored, leaving the currency box unset and
        ' LocalRate at 1.
        Dim cur As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        Try
            cur = cur.selectLocalCurrency
            cboCurrency.Text = cur.currencysymbol
            LocalRate = cur.exchangerate
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadMemoTypes()
        Dim ls As New loadsticombos
        ls.loadMemoTypes(cboMemoType)
    End Sub
    ''' <summary>
    ''' Lists memos in the picker date range, passing the current user id, into lvResults.
    ''' lvResults_Click reads the columns by index: 0 type, 1 date, 2 from department, 3 from staff,
    ''' 4 subject, 5 amount, 6 status, 7 notes, 8 memo id, 9 bank, 10 cheque no, 11 cash flag, 12
    ''' payee.
    ''' </summary>
    Private Sub loadmemos()
        Dim m As ArrayList
        Try

            Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            ' Time of day is dropped from both bounds.
            memotemp.dateFrom = dtpMemoDateFrom.Value.Date
            memotemp.dateto = dtpMemoDateTo.Value.Date
            memotemp.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            m = memotemp.selectmemoByDate()
            lvResults.Items.Clear()
            If m.Count > 0 Then
                For Each memo As memo In m

                    Dim item0 As New ListViewItem(memo.memotype.Name)
                    With item0.SubItems
                        .Add(memo.memodate.ToString("dd-MMM-yyyy"))
                        .Add(memo.fromDept.name)
                        .Add(memo.fromStaff.CompleteName)
                        .Add(memo.subject)
                        .Add(memo.memoamount)
                        ' Status appears only for memos that request approval. Other memos get an
                        ' empty column, so memoStatus becomes empty when such a memo is loaded.
                        If memo.RequestApproval Then
                            .Add(memo.memostatus)

                        Else
                            .Add("")
                        End If
                        .Add(memo.Notes)
                        .Add(memo.MemoID)
                        .Add(memo.Bank.Name)
                        .Add(memo.ChequeNo)
                        ' The Boolean is stored as its text, True or False, and is read back later
                        ' through an implicit string-to-Boolean conversion.
                        .Add(memo.CashRequest)
                        .Add(memo.Payee)

                    End With
                    lvResults.Items.Add(item0)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the memos matching memoID for the current user, with the same column layout as
    ''' loadmemos. When exactly one row comes back, that row is loaded into the editor the same way
    ''' a click on it would be.
    ''' </summary>
    Private Sub loadUsermemos()
        Dim m As ArrayList
        Try
            Dim memotemp As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            memotemp.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            m = memotemp.selectmemoByMemoUser
            lvResults.Items.Clear()
            If m.Count > 0 Then
                For Each memo As memo In m

                    Dim item0 As New ListViewItem(memo.memotype.Name)
                    With item0.SubItems
                        .Add(memo.memodate.ToString("dd-MMM-yyyy"))
                        .Add(memo.fromDept.name)
                        .Add(memo.fromStaff.CompleteName)
                        .Add(memo.subject)
                        .Add(memo.memoamount)
                        If memo.RequestApproval Then
                            .Add(memo.memostatus)

                        Else
                            .Add("")
                        End If

                        .Add(memo.Notes)
                        .Add(memo.MemoID)
                        .Add(memo.Bank.Name)
                        .Add(memo.ChequeNo)
                        .Add(memo.CashRequest)
                        .Add(memo.Payee)
                    End With
                    lvResults.Items.Add(item0)
                Next
                ' With zero or several rows, nothing is loaded into the editor.
                If lvResults.Items.Count = 1 Then
                    Dim item0 As ListViewItem = lvResults.Items(0)
                    cboMemoType.Text = item0.Text
                    dtpMemoDate.Value = item0.SubItems(1).Text
                    txtMemoNotes.Text = item0.SubItems(7).Text
                    txtAmount.Text = item0.SubItems(5).Text
                    ' memoID is read back from the column 8 text through an implicit conversion.
                    memoID = item0.SubItems(8).Text
                    txtSubject.Text = item0.SubItems(4).Text
                    memoStatus = item0.SubItems(6).Text
                    txtPayee.Text = item0.SubItems(12).Text
                    cboBank.Text = item0.SubItems(9).Text
                    txtChequeNo.Text = item0.SubItems(10).Text
                    txtPurpose.Text = item0.SubItems(7).Text

                    If item0.SubItems(11).Text Then
                        rbCash.Checked = True
                    Else
                        rbCheque.Checked = True
                    End If
                    item0 = Nothing

                    loadToDeptList()
                    loadToStaffList()
                    FillTableDetails()
                    btnDeleteMemo.Enabled = True
                    If memoStatus = "PENDING" Then

                        btnUpdate.Enabled = True
                    End If
                    btnCancel.Enabled = True
                    btnUpdate.Enabled = True
                    btnSaveMemo.Text = "Save As &New"
                    pnlMain.Enabled = True
                    btnPrint.Enabled = True
                    btnCancel.Text = "&Cancel"
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the clicked row into the edit panel by column index (see loadmemos), then reloads its
    ''' recipients and table lines.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Dim item0 As ListViewItem = lvResults.SelectedItems(0)
        ' The memo type goes first. Changing it fires cboMemoType_SelectedIndexChanged, which
        ' writes the type's template into subject and notes, and the lines below then overwrite
        ' those with the memo's own text.
        cboMemoType.Text = item0.Text
        ' The dd-MMM-yyyy text is converted back to a date implicitly, using the current culture.
        dtpMemoDate.Value = item0.SubItems(1).Text
        txtMemoNotes.Text = item0.SubItems(7).Text
        txtAmount.Text = item0.SubItems(5).Text
        memoID = item0.SubItems(8).Text
        txtSubject.Text = item0.SubItems(4).Text
        memoStatus = item0.SubItems(6).Text
        txtPayee.Text = item0.SubItems(12).Text
        cboBank.Text = item0.SubItems(9).Text
        txtChequeNo.Text = item0.SubItems(10).Text
        ' Purpose also comes from the notes column, because saveMemo stores the purpose text as
        ' Notes whenever a payee is entered.
        txtPurpose.Text = item0.SubItems(7).Text

        ' Column 11 holds True or False as text; True selects cash and False selects cheque.
        If item0.SubItems(11).Text Then
            rbCash.Checked = True
        Else
            rbCheque.Checked = True
        End If
        item0 = Nothing

        ' Departments must be ticked before staff. Each department tick fires lvDepts_ItemChecked,
        ' which rebuilds lvStaffNew, so staff ticks made earlier would be lost.
        loadToDeptList()
        loadToStaffList()
        FillTableDetails()
        btnDeleteMemo.Enabled = True
        If memoStatus = "PENDING" Then

            btnUpdate.Enabled = True
        End If
        btnCancel.Enabled = True
        btnUpdate.Enabled = True
        ' With this caption, the next btnSaveMemo click inserts a fresh memo built from the panel.
        ' Changes to the loaded memo go through btnUpdate.
        btnSaveMemo.Text = "Save As &New"
        pnlMain.Enabled = True
        btnPrint.Enabled = True
        btnCancel.Text = "&Cancel"
    End Sub
    ''' <summary>
    ''' Ticks each lvStaffNew entry whose employee id appears among the loaded memo's staff
    ''' recipients and unticks the rest. Every entry is compared with every recipient, so duplicate
    ''' recipient rows do no harm.
    ''' </summary>
    Private Sub loadToStaffList()
        Dim n As Integer
        Try
            n = 0
            Dim memo As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            arrToStaffList = memo.selectMemoStaff
            For n = 0 To lvStaffNew.Items.Count - 1

                lvStaffNew.Items(n).Checked = False
                For Each m As memo In Me.arrToStaffList

                    ' GetModelObject returns the memo object that loadStaffNew added, so its
                    ' ToStaff carries the employee id.
                    If m.ToStaff.employeeid = lvStaffNew.GetModelObject(n).ToStaff.employeeid Then
                        lvStaffNew.Items(n).Checked = True
                    End If
                Next

            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Ticks each lvDepts row whose id text in column 1 matches a recipient department of the
    ''' loaded memo and unticks the rest.
    ''' </summary>
    Private Sub loadToDeptList()
        Dim n As Integer
        Try
            n = 0
            Dim memo As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            arrToDeptList = memo.selectMemoDept
            With lvDepts
                For n = 0 To .Items.Count - 1

                    .Items(n).Checked = False
                    For Each m As memo In arrToDeptList

                        ' The department id is compared with the column text through an implicit
                        ' conversion, so id 4 matches the text 4.
                        If m.toDept.deptid = .Items(n).SubItems(1).Text Then
                            .Items(n).Checked = True
                        End If
                    Next
                Next

            End With

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvDepts from selectdept, with the name as the item text and the department id in
    ''' column 1, the column that staff loading and recipient saving read.
    ''' </summary>
    Private Sub fillDepts()

        Dim mylist As ArrayList
        Try
            Dim temp As New dept(0, "", Nothing)
            mylist = temp.selectdept()
            lvDepts.Items.Clear()
            If mylist.Count > 0 Then
                For Each f As dept In mylist
                    Dim item0 As New ListViewItem(f.name)
                    item0.SubItems.Add(f.deptid)
                    lvDepts.Items.Add(item0)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fillStaffs()
        Dim m As ArrayList
        Try

            Dim temp As New employee(0, "", "", "", "", "", "", New dept(0, "", Nothing), Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            m = temp.selectEmployeesBydeptID
            If m.Count > 0 Then
                For Each b As employee In m

                    Dim item0 As New ListViewItem(b.Fullname)
                    item0.SubItems.Add(b.employeeid)


                Next
            End If
        Catch ex As Exception

        End Try



    End Sub
    ''' <summary>
    ''' Fills dsFreight.dtCompanyDetails with every row of the companydetails table through
    ''' MySqlDataAdapter1. The connection is closed in Finally whether or not the fill succeeds.
    ''' </summary>
    Private Sub companydetails()

        Dim comm As New MySqlCommand()
        Try
            If mycon.connect = True Then
                With comm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = comm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()


        End Try
    End Sub

    ''' <summary>
    ''' Handles btnSaveMemo, and its caption picks the action. &amp;Add opens an empty panel for a
    ''' new memo and locks the result list; Save As &amp;New saves the panel as a new memo after
    ''' confirmation.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnSaveMemo.Click
        Dim strNewText As String
        strNewText = btnSaveMemo.Text
        Select Case strNewText
            Case "&Add"

                pnlMain.Enabled = True
                btnSaveMemo.Text = "Save As &New"
                ' Unticking the departments also clears lvStaffNew through lvDepts_ItemChecked.
                With lvDepts

                    For n = 0 To .Items.Count - 1

                        .Items(n).Checked = False
                    Next
                End With
                Cleaner()
                lvStaffNew.ClearObjects()
                btnCancel.Text = "&Cancel"
                lvResults.Enabled = False
                btnRefresh.Enabled = False
                Exit Select
            Case "&Edit"
                btnSaveMemo.Text = "&Update"
                btnCancel.Text = "&Cancel"
                lvResults.Enabled = False

                Exit Select
            Case "&Update"
                Exit Select
            Case "Save As &New"
                ' Ticked departments with no ticked staff send the memo to the whole departments.
                ' The question is asked only when more than one staff member is listed, and No
                ' cancels the save.
                If lvDepts.CheckedItems.Count > 0 And lvStaffNew.CheckedItems.Count = 0 And lvStaffNew.Items.Count > 1 Then
                    If MsgBox("Do you want to send memo to all members of the selected department", vbYesNo + vbQuestion, "Send Memo") = vbNo Then
                        Exit Sub
                    End If
                End If
                If MsgBox("This will save as a new memo.", vbYesNo + vbQuestion, "Approve memo") = vbYes Then
                    SaveMemoAndDetails()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Checks subject, notes and recipients, inserts the memo, writes recipients, project details
    ''' and table lines under the new memoID, and returns the form to browse mode. An exception from
    ''' saveMemo ends up in the empty Catch here, so the panel stays open with the user's input.
    ''' </summary>
    Private Sub SaveMemoAndDetails()
        Try

            If txtSubject.Text = "" Then
                MsgBox("Please input Memo Subject")
                Exit Sub
            End If
            If txtMemoNotes.Text = "" Then
                MsgBox("Please input Memo text")
                Exit Sub
            End If

            If lvDepts.CheckedItems.Count > 0 Then
                saveMemo()
                ' memoID comes from addmemo inside saveMemo. If saveMemo fails, it rethrows and
                ' the steps below are skipped.
                If memoID > 0 Then
                    ' Recipients are either the ticked staff or, when no staff is ticked, every
                    ' ticked department; the two conditions exclude each other.
                    If lvStaffNew.CheckedItems.Count = 0 Then
                        saveMemoDepts()
                    End If
                    If lvStaffNew.CheckedItems.Count > 0 Then
                        saveMemoStaffNew()
                    End If
                    ' Project and vendor details are written only when ProjectID is positive.
                    If ProjectID > 0 Then
                        saveMemoDetails()
                    End If
                    ' Table lines are written only when the charge table has rows.
                    If lvTable.Items.Count > 0 Then
                        SaveMemotable()
                    End If
                End If
                ' Back to browse mode: panel locked, result list and refresh enabled, caption
                ' reset to &Add.
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnRefresh.Enabled = True
                btnSaveMemo.Text = "&Add"
                Cleaner()
            Else
                MsgBox("Please select recipients")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Update counterpart of SaveMemoAndDetails. It applies the same recipient rule but changes the
    ''' memo already under memoID, and only the recipient check runs first. Errors shown by
    ''' UpdateMemo stop the remaining steps.
    ''' </summary>
    Private Sub UpdateMemoAndDetails()
        Try


            If lvDepts.CheckedItems.Count > 0 Then
                UpdateMemo()
                If memoID > 0 Then
                    If lvStaffNew.CheckedItems.Count = 0 Then
                        UpdateMemoDepts()
                    End If
                    If lvStaffNew.CheckedItems.Count > 0 Then
                        UpdateMemoStaffnew()
                    End If
                    If ProjectID > 0 Then
                        UpdateMemoDetails()
                    End If
                    If lvTable.Items.Count > 0 Then
                        SaveMemotable()
                    End If
                End If
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnRefresh.Enabled = True
                btnSaveMemo.Text = "&Add"
                Cleaner()
            Else
                MsgBox("Please select recipients")
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Cleaner()
        ' Empties the panel and the charge table and unticks every department, which also clears
        ' lvStaffNew through lvDepts_ItemChecked. The amount resets to 0, a value CDec in saveMemo
        ' accepts.
        txtAmount.Text = 0
        txtMemoNotes.Text = ""
        txtSubject.Text = ""
        txtPayee.Text = ""
        txtChequeNo.Text = ""
        txtPurpose.Text = ""
        lvTable.Items.Clear()
        With lvDepts
            For n = 0 To .Items.Count - 1

                .Items(n).Checked = False

            Next
        End With
        btnUpdate.Enabled = False
    End Sub
    ''' <summary>
    ''' Writes the project and vendor link for memoID through addmemoDetails, using the ProjectID
    ''' and vendorID fields.
    ''' </summary>
    Private Sub saveMemoDetails()


        Dim memottemp As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        With memottemp
            .project = New project(ProjectID, "", "", "", "New", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, "")
            .vendor = New shippingagent(vendorID, "", "", "", "", "", "", "", "")
            .addmemoDetails()
        End With

    End Sub
    ''' <summary>
    ''' Passes only memoID to UpdatememoDetails; no project or vendor is set on this object.
    ''' </summary>
    Private Sub UpdateMemoDetails()

        Dim memottemp As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        With memottemp
            .UpdatememoDetails()
        End With
    End Sub
    ''' <summary>
    ''' Builds a memo from the panel and the selection fields (memoTypeID, bankID, CurrID,
    ''' requestApproval) and inserts it, with the logged-in employee as sender. The return value of
    ''' addmemo becomes memoID for the recipient and table steps that follow.
    ''' </summary>
    Private Sub saveMemo()

        Try
            Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            With memotemp
                .fromStaff = New employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                ' Subjects are stored in upper case.
                .subject = txtSubject.Text.ToUpper
                .memodate = dtpMemoDate.Value.Date
                .memotype = New memotype(memoTypeID, "", "", "", Nothing, False)
                .user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                .Notes = txtMemoNotes.Text
                ' CDec throws on an empty or non-numeric amount. The surrounding Try reports it and
                ' rethrows, and no memo is added.
                .memoamount = CDec(txtAmount.Text)
                .RequestApproval = requestApproval
                .ChequeNo = txtChequeNo.Text
                .Bank = New bank(bankID, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
                .Payee = txtPayee.Text
                .Currency = New freightcurrency(CurrID, "", 0, "", Nothing, Nothing, "", "")
                If rbCash.Checked Then
                    .CashRequest = True
                Else
                    .CashRequest = False
                End If
                ' When a payee is entered, the purpose text replaces the memo text in Notes;
                ' otherwise Notes keeps the memo text.
                If txtPayee.TextLength > 0 Then
                    .Notes = txtPurpose.Text
                End If

                memoID = .addmemo
            End With
        Catch ex As Exception
            MsgBox("Memo could not be saved: " & ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same field mapping as saveMemo, applied to the memo under memoID; sender and user are not
    ''' set here. Errors are shown and rethrown so UpdateMemoAndDetails stops.
    ''' </summary>
    Private Sub UpdateMemo()

        Try
            Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
            With memotemp
                .subject = txtSubject.Text.ToUpper
                .memodate = dtpMemoDate.Value.Date
                .memotype = New memotype(memoTypeID, "", "", "", Nothing, False)
                .Notes = txtMemoNotes.Text
                .memoamount = CDec(txtAmount.Text)
                .RequestApproval = requestApproval
                .MemoID = memoID
                .Currency = New freightcurrency(CurrID, "", 0, "", Nothing, Nothing, "", "")
                .ChequeNo = txtChequeNo.Text
                .Bank = New bank(bankID, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
                .Payee = txtPayee.Text
                If rbCash.Checked Then
                    .CashRequest = True
                Else
                    .CashRequest = False
                End If
                If txtPayee.TextLength > 0 Then
                    .Notes = txtPurpose.Text
                End If

                .Updatememo()
            End With
        Catch ex As Exception
            MsgBox("Memo could not be updated: " & ex.Message)
            Throw
        End Try
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Writes one department recipient per ticked department, reusing a single memo object and
    ''' reading each id from column 1 by position. After one pass n equals the ticked count, so the
    ''' outer Do runs once.
    ''' </summary>
    Private Sub saveMemoDepts()
        Dim n As Integer = 0
        Dim memoWdept As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)

        Do

            For Each item As ListViewItem In lvDepts.CheckedItems
                With memoWdept
                    .toDept = New dept(lvDepts.CheckedItems(n).SubItems(1).Text, "", Nothing)
                    .MemoID = memoID
                    .saveMemoDept()
                End With
                n = n + 1
            Next
        Loop Until n = lvDepts.CheckedItems.Count
    End Sub
    ''' <summary>
    ''' Update counterpart of saveMemoDepts, with the same single pass over the ticked departments.
    ''' </summary>
    Private Sub UpdateMemoDepts()
        Dim n As Integer = 0
        Dim memoWdept As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)

        Do

            For Each item As ListViewItem In lvDepts.CheckedItems
                With memoWdept
                    .toDept = New dept(lvDepts.CheckedItems(n).SubItems(1).Text, "", Nothing)
                    .MemoID = memoID
                    .UpdateMemoDept()
                End With
                n = n + 1
            Next
        Loop Until n = lvDepts.CheckedItems.Count
    End Sub

    ''' <summary>
    ''' Writes one staff recipient per ticked entry in lvStaffNew, carrying the entry's employee id
    ''' and its ToStaffCopy flag. An error ends the loop silently, and recipients written before it
    ''' remain.
    ''' </summary>
    Private Sub saveMemoStaffNew()
        Dim n As Integer = 0
        Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        Try
            For Each item As memo In lvStaffNew.CheckedObjects
                With memotemp
                    .ToStaff = New employee(item.ToStaff.employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    .MemoID = memoID
                    .ToStaffCopy = item.ToStaffCopy
                    .saveMemoStaffNew()
                End With

            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Update counterpart of saveMemoStaffNew. It has no Try, so an error reaches
    ''' UpdateMemoAndDetails and stops the steps after it.
    ''' </summary>
    Private Sub UpdateMemoStaffnew()
        Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        For Each item As memo In lvStaffNew.CheckedObjects
            With memotemp
                .ToStaff = New employee(item.ToStaff.employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                .MemoID = memoID
                .ToStaffCopy = item.ToStaffCopy
                .UpdateMemoStaffNew()
            End With

        Next
    End Sub


    ''' <summary>
    ''' Every tick or untick rebuilds lvStaffNew from all ticked departments, so staff ticks are
    ''' lost whenever the department selection changes. With no department ticked, the staff list
    ''' stays empty.
    ''' </summary>
    Private Sub lvDepts_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvDepts.ItemChecked
        Try
            lvStaffNew.ClearObjects()
            If lvDepts.CheckedItems.Count > 0 Then
                loadStaffNew()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' For each ticked department, asks for its employees through a memo whose staff carries that
    ''' department id, and appends the returned objects to lvStaffNew. Two ticked departments add
    ''' two separate batches.
    ''' </summary>
    Private Sub loadStaffNew()
        Try
            If lvDepts.CheckedItems.Count > 0 Then


                For Each item As ListViewItem In lvDepts.CheckedItems


                    If item.Checked = True Then

                        Dim memotemp As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, New employee(0, "", "", "", "", "", "", New dept(item.SubItems(1).Text, "", Nothing), Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        Dim lst As ArrayList = memotemp.selectEmployeesBydeptID

                        lvStaffNew.AddObjects(lst)



                    End If
                Next


            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the types after the dialog closes so that a newly added type appears.
    ''' </summary>
    Private Sub btnAddMemoType_Click(sender As Object, e As EventArgs) Handles btnAddMemoType.Click
        UIMemoType.ShowDialog()
        loadMemoTypes()
    End Sub

    ''' <summary>
    ''' Choosing a type stores its id for saving, overwrites notes and subject with the type's
    ''' template texts, and sets the approval box from the type, which in turn sets requestApproval.
    ''' </summary>
    Private Sub cboMemoType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMemoType.SelectedIndexChanged
        memoTypeID = CType(cboMemoType.SelectedItem, memotype).memotypeid
        txtMemoNotes.Text = CType(cboMemoType.SelectedItem, memotype).memoText1
        txtSubject.Text = CType(cboMemoType.SelectedItem, memotype).memoText
        If CType(cboMemoType.SelectedItem, memotype).RequestApproval Then
            chkbxRequestApproval.Checked = True
        Else
            chkbxRequestApproval.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking or unticking every department fires lvDepts_ItemChecked once per row, so the staff
    ''' list is rebuilt each time.
    ''' </summary>
    Private Sub chkbxAllDept_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllDept.CheckedChanged
        Try
            Dim n As Integer

            If chkbxAllDept.Checked = True Then
                Dim item0 As New ListViewItem
                With lvDepts

                    For n = 0 To .Items.Count - 1

                        .Items(n).Checked = True
                    Next

                End With
            ElseIf chkbxAllDept.Checked = False Then
                With lvDepts

                    For n = 0 To .Items.Count - 1
                        .Items(n).Checked = False
                        .Items(n).Selected = False
                    Next

                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxRequestApproval_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxRequestApproval.CheckedChanged
        If chkbxRequestApproval.Checked = True Then
            requestApproval = True
        Else
            requestApproval = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the result list for the current date range.
    ''' </summary>
    Private Sub btnRefresh_Click_1(sender As Object, e As EventArgs) Handles btnRefresh.Click
        loadmemos()
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the memo under memoID and reloads the list for the date range.
    ''' </summary>
    Private Sub btnDeleteMemo_Click(sender As Object, e As EventArgs) Handles btnDeleteMemo.Click

        Dim memo As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        If MsgBox("This memo will be deleted.", vbYesNo + vbQuestion, "Delete memo") = vbYes Then
            With memo
                .deletememo()
            End With
            loadmemos()
        End If


    End Sub

    Private Sub pnlMain_Paint(sender As Object, e As PaintEventArgs) Handles pnlMain.Paint

    End Sub

    ''' <summary>
    ''' The caption picks the role. E&amp;xit closes the form; any other caption abandons the edits,
    ''' returns to browse mode and restores the Exit caption.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Select Case btnCancel.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Cleaner()
                pnlMain.Enabled = False
                btnSaveMemo.Text = "&Add"
                btnCancel.Text = "E&xit"
                lvResults.Enabled = True
                btnRefresh.Enabled = True
                btnDeleteMemo.Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' Opens the memo report for memoID; any error while opening it is ignored.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try

            Dim urpt As New UIMemoRpt(memoID)
            urpt.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Sets both pickers from the chosen preset; the list itself is reloaded only by Refresh. Text
    ''' that matches no preset leaves the pickers unchanged.
    ''' </summary>
    Private Sub cboDateRefresh_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDateRefresh.SelectionChangeCommitted
        Try
            Dim lastmonth, lastyear, month, year, days As Integer
            Dim start, lastdate As Date
            If cboDateRefresh.Text = "Today" Then
                dtpMemoDateFrom.Value = Now.Date
                dtpMemoDateTo.Value = Now.Date
            ElseIf cboDateRefresh.Text = "This month" Then
                month = 1

                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                lastdate = New DateTime(Now.Year, Now.Month, days)
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "This month to date" Then
                month = 1

                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New DateTime(Now.Year, Now.Month, 1)
                lastdate = Date.Today
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "Yesterday" Then
                Dim aSpan As New TimeSpan(1)
                Dim dateYesterday As Date = Now.Date.Subtract(aSpan)
                dtpMemoDateFrom.Value = dateYesterday
                dtpMemoDateTo.Value = dateYesterday

            ElseIf cboDateRefresh.Text = "Last month" Then
                month = 1

                ' In January this gives 0, so it wraps to 12 and the year drops by one.
                ' DaysInMonth then supplies the real month length, such as 29 for a leap-year
                ' February.
                lastmonth = Now.Month - 1

                If lastmonth = 0 Then

                    lastmonth = 12
                    lastyear = Now.Year - 1

                Else

                    lastyear = Now.Year
                End If
                start = New DateTime(lastyear, lastmonth, 1)
                days = DateTime.DaysInMonth(lastyear, lastmonth)
                lastdate = New DateTime(lastyear, lastmonth, days)
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "This year" Then
                start = New DateTime(Now.Year, 1, 1)
                lastdate = New DateTime(Now.Year, 12, 31)
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "Last year" Then
                start = New DateTime(Now.Year - 1, 1, 1)
                lastdate = New DateTime(Now.Year - 1, 12, 31)
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "This year to date" Then

                start = New DateTime(Now.Year, 1, 1)
                lastdate = Date.Today
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            ElseIf cboDateRefresh.Text = "Last year to date" Then
                ' Runs from 1 January of last year to today's day and month one year back;
                ' AddYears turns 29 February into 28 February.
                start = New DateTime(Now.Year - 1, 1, 1)
                lastdate = Date.Today.AddYears(-1)
                dtpMemoDateFrom.Value = start
                dtpMemoDateTo.Value = lastdate
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the range ordered: a from date later than the to date pulls the to date forward to
    ''' match.
    ''' </summary>
    Private Sub dtpMemoDateFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpMemoDateFrom.CloseUp
        Try
            If dtpMemoDateTo.Value < dtpMemoDateFrom.Value Then

                dtpMemoDateTo.Value = dtpMemoDateFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror rule: a to date earlier than the from date pulls the from date back to match.
    ''' </summary>
    Private Sub dtpMemoDateTo_CloseUp(sender As Object, e As EventArgs) Handles dtpMemoDateTo.CloseUp
        Try
            If dtpMemoDateTo.Value < dtpMemoDateFrom.Value Then

                dtpMemoDateFrom.Value = dtpMemoDateTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Confirms, then updates the loaded memo with its recipients and lines.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If MsgBox("This memo will be Updated.", vbYesNo + vbQuestion, "Approve memo") = vbYes Then
            UpdateMemoAndDetails()
        End If
    End Sub

    ''' <summary>
    ''' Errors, such as having no selected bank, leave bankID unchanged.
    ''' </summary>
    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged
        Try

            bankID = CType(cboBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The cheque number box is shown only for cheque payments.
    ''' </summary>
    Private Sub rbCheque_CheckedChanged(sender As Object, e As EventArgs) Handles rbCheque.CheckedChanged
        Try

            If rbCheque.Checked Then
                txtChequeNo.Visible = True
            Else
                txtChequeNo.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Raised only by a user's choice, so CurrID and CurrencyRate change only then.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrency.SelectionChangeCommitted
        CurrID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
    End Sub

    ''' <summary>
    ''' Ticks or unticks every entry currently listed in lvStaffNew.
    ''' </summary>
    Private Sub chkbxAllStaff_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllStaff.CheckedChanged
        Try
            If chkbxAllStaff.Checked = True Then
                lvStaffNew.CheckAll()

            ElseIf chkbxAllStaff.Checked = False Then
                lvStaffNew.UncheckAll()

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Line amount is rate times quantity, converted from the text boxes; a rate of 2.5 and a
    ''' quantity of 4 give 10. Non-numeric input throws and is ignored, leaving the last amount.
    ''' </summary>
    Private Sub txtQty_TextChanged(sender As Object, e As EventArgs) Handles txtQty.TextChanged
        Try
            txtTableAmount.Text = Decimal.Multiply(txtChargeRate.Text, txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same calculation when the rate changes.
    ''' </summary>
    Private Sub txtChargeRate_TextChanged(sender As Object, e As EventArgs) Handles txtChargeRate.TextChanged
        Try
            txtTableAmount.Text = Decimal.Multiply(txtChargeRate.Text, txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty description does nothing. A line is added only while the button reads ADD;
    ''' afterwards the inputs are cleared and the quantity resets to 1.
    ''' </summary>
    Private Sub btnAddToTable_Click(sender As Object, e As EventArgs) Handles btnAddToTable.Click
        If txtItemDescription.Text = "" Then
            Exit Sub
        End If
        If btnAddToTable.Text = "ADD" Then
            addTableDetails()
        Else

        End If
        cleanTableDetails()

    End Sub
    ''' <summary>
    ''' Sums column 3 of every table line into txtAmount, so lines of 10 and 5.5 give 15.5. A
    ''' non-numeric amount aborts the sum and leaves txtAmount as it was.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Try
            Dim totalamount As Decimal = 0
            Dim totaltax As Decimal = 0

            For Each Strings2 As ListViewItem In lvTable.Items
                totalamount = totalamount + CDec(Strings2.SubItems(3).Text)
            Next
            txtAmount.Text = totalamount
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends the typed line with detail id 0 in column 4, where lines loaded by FillTableDetails
    ''' carry their stored id, then recomputes the memo amount.
    ''' </summary>
    Private Sub addTableDetails()
        Try
            Dim item0 As New ListViewItem(txtItemDescription.Text)
            With item0.SubItems
                .Add(txtQty.Text)
                .Add(txtChargeRate.Text)
                .Add(txtTableAmount.Text)
                .Add(0)
            End With
            lvTable.Items.Add(item0)
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub updateTableDetails()
        Try
            Dim item0 As New ListViewItem(txtItemDescription.Text)
            With item0.SubItems
                .Add(txtQty.Text)
                .Add(txtChargeRate.Text)
                .Add(txtTableAmount.Text)
                .Add(0)
            End With
            lvTable.Items.Add(item0)
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the lines stored for memoID into lvTable in the columns that addTableDetails uses:
    ''' description, quantity, rate, amount and detail id.
    ''' </summary>
    Private Sub FillTableDetails()
        Dim registerschooldetailtemp As New registerschooldetail(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
        Dim mylist As ArrayList
        Try

            mylist = registerschooldetailtemp.selectMemoTabledetail(memoID)
            lvTable.Items.Clear()
            If mylist.Count > 0 Then
                For Each regdet As registerschooldetail In mylist
                    Dim item0 As New ListViewItem(regdet.DetailDescription)
                    With item0.SubItems
                        .Add(regdet.Qty)
                        .Add(regdet.Rate)
                        .Add(regdet.chargeamount)
                        .Add(regdet.registerschooldetailid)
                    End With
                    lvTable.Items.Add(item0)
                Next
                ' Runs only when the memo has table rows, so a memo without rows keeps its stored
                ' amount.
                calc_total_amounttax()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cleanTableDetails()
        txtItemDescription.Text = ""
        txtChargeRate.Text = ""
        txtTableAmount.Text = ""
        ' Quantity defaults to 1, so a new line's amount equals its rate until the quantity is
        ' changed.
        txtQty.Text = 1
    End Sub
    ''' <summary>
    ''' Sends every table line to addmemoTable under memoID, reusing one object and passing each
    ''' line's detail id from column 4. Quantity is read as a decimal and then converted by CInt,
    ''' which rounds halves to even, so 2.5 gives 2 and 3.7 gives 4.
    ''' </summary>
    Private Sub SaveMemotable()

        Dim itemdetailstemp As New registerschooldetail(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
        For i As Int16 = 0 To lvTable.Items.Count - 1
            With itemdetailstemp
                .chargeamount = lvTable.Items(i).SubItems(3).Text
                .Qty = CInt(CDec(lvTable.Items(i).SubItems(1).Text))
                .Rate = lvTable.Items(i).SubItems(2).Text
                .DetailDescription = lvTable.Items(i).SubItems(0).Text
                .registerschooldetailid = lvTable.Items(i).SubItems(4).Text
                .addmemoTable(memoID)

            End With
        Next
    End Sub
    ''' <summary>
    ''' Same mapping as SaveMemotable, with the fields assigned in a different order.
    ''' </summary>
    Private Sub EditMemotable()
        Dim itemdetailstemp As New registerschooldetail(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
        For i As Int16 = 0 To lvTable.Items.Count - 1
            With itemdetailstemp
                .chargeamount = lvTable.Items(i).SubItems(3).Text
                .registerschooldetailid = lvTable.Items(i).SubItems(4).Text
                .Qty = CInt(CDec(lvTable.Items(i).SubItems(1).Text))
                .Rate = lvTable.Items(i).SubItems(2).Text
                .DetailDescription = lvTable.Items(i).SubItems(0).Text

                .addmemoTable(memoID)

            End With
        Next

    End Sub
    ''' <summary>
    ''' In DELETE mode, after confirmation, deletes the stored line under itemID and reports success
    ''' only when deleteMemotable returns 1. The selected row is then removed from lvTable and the
    ''' amount recomputed, even if the database delete failed.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If btnDelete.Text = "CANCEL" Then
                btnAddToTable.Text = "SAVE"

            ElseIf btnDelete.Text = "DELETE" Then
                Dim w As MsgBoxResult
                w = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
                If w = MsgBoxResult.Yes Then
                    Try
                        Dim temp As New registerschooldetail(itemID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
                        If temp.deleteMemotable() = 1 Then
                            MsgBox("Item Deleted", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "")
                        End If
                    Catch ex As Exception

                    End Try
                    lvTable.SelectedItems.Item(0).Remove()
                    calc_total_amounttax()
                    btnDelete.Enabled = False
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the clicked line into the inputs and keeps its detail id for deletion. The amount box
    ''' follows through the rate and quantity TextChanged handlers.
    ''' </summary>
    Private Sub lvTable_Click(sender As Object, e As EventArgs) Handles lvTable.Click
        Dim regFee As ListViewItem
        regFee = lvTable.SelectedItems.Item(0)
        txtItemDescription.Text = regFee.SubItems(0).Text
        txtChargeRate.Text = regFee.SubItems(2).Text
        txtQty.Text = regFee.SubItems(1).Text
        itemID = regFee.SubItems(4).Text
        regFee = Nothing
        btnAddToTable.Text = "ADD"
        btnDelete.Enabled = True
    End Sub
End Class
