' Windows Forms screen for creating, editing, deleting and searching project records, with a
' results list that feeds an editor panel. Each search fills lvResults with one row per project in
' a fixed column layout. The search can be by job number, by customer, or by a date range chosen
' with radio buttons and presets. Every code path that loads a row reads those columns back by
' index, and a single hit is loaded into the editor automatically. The caption of btnAdd holds the
' form's mode, cycling Add→Save or Edit→Update, while prjID holds the id of the loaded project for
' update and delete. Status messages go into labels that the Worker timer's first tick clears.
Imports System.Globalization
Public Class UIProject
    ''' <summary>
    ''' Date format of the en-US culture, created with user overrides turned off so it does not
    ''' follow the machine's regional settings.
    ''' </summary>
    Dim pdate As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
    ''' <summary>
    ''' User attached to every project that saveInfo and updateInfo send, built once per form from
    ''' the id and name held in ModMain; the flag arguments are passed as they stand.
    ''' </summary>
    Dim auser As New LansaVex.User(ModMain.myuserid, "", ModMain.myUserName, "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Id of the project loaded into the editor; 0 means none is loaded. The row loaders and a
    ''' successful save set it, cleaner resets it, and updateInfo, deleteInfo and the Load handler
    ''' read it.
    ''' </summary>
    Dim prjID As Integer
    ''' <summary>
    ''' Customer id chosen in the search combo; fill_Listview3 without arguments reads it when that
    ''' combo shows text.
    ''' </summary>
    Dim clientID As Integer
    ''' <summary>
    ''' Title of the row last loaded into the editor.
    ''' </summary>
    Dim prjTitle As String
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens the form on a given job number. The search runs before Load, so when exactly one
    ''' project matches, its fields and prjID are already set when Load applies its defaults.
    ''' </summary>
    Public Sub New(ByVal jNo As String)
        MyBase.New()
        InitializeComponent()
        fill_Listview3(jNo)
    End Sub
    ''' <summary>
    ''' Creates a new project from the editor. On success the list is reloaded by job number and the
    ''' editor returns to browse mode with its panel disabled.
    ''' </summary>
    Private Sub saveInfo()
        ' Sets the per-field error icons; they are only visual, and the check below decides
        ' whether saving goes ahead.
        Call ErrorMessages()
        ' Only job number and title are required here. A blank customer is flagged but not
        ' blocked; the cast on its SelectedItem then throws, and the Catch reports "Save
        ' Unsuccessful".
        If txtjobNumber.Text = "" Or txtprojectTitle.Text = "" Then
            lblResults.Text = "Project Value(s) Required"
            ' Worker's first tick clears this message, so each message shown this way lasts one
            ' timer interval.
            Worker.Start()
        Else
            Try
                Dim products As LansaVex.productold
                Dim orders As LansaVex.orderType
                Dim prjmanager As New LansaVex.project
                ' Product and order type are optional. A blank combo sends an object built with
                ' the parameterless constructor; otherwise a new object carries only the selected
                ' item's id.
                If cboProduct.Text = "" Then
                    products = New LansaVex.productold
                Else
                    products = New LansaVex.productold(CType(cboProduct.SelectedItem, LansaVex.productold).productid)
                End If

                If cboOrderType.Text = "" Then
                    orders = New LansaVex.orderType
                Else
                    orders = New LansaVex.orderType(CType(cboOrderType.SelectedItem, LansaVex.orderType).orderTypeid)
                End If

                Dim custmgr As LansaVex.client
                custmgr = New LansaVex.client(CType(cboCustomer.SelectedItem, LansaVex.client).clientid)

                prjmanager.projectTitle = txtprojectTitle.Text
                prjmanager.projectDescription = txtDescription.Text
                prjmanager.jobNumber = txtjobNumber.Text
                prjmanager.myProduct = products
                prjmanager.myorderType = orders
                ' Only the date parts of the pickers are stored, so any time of day chosen in them
                ' is dropped.
                prjmanager.projectStartDate = dtpStartDate.Value.Date
                prjmanager.projectEndDate = dtpendDate.Value.Date
                prjmanager.customer = custmgr
                prjmanager.projectStatus = cboStatus.Text
                prjmanager.user = auser
                prjmanager.priority = cboPriority.Text
                prjmanager.PurchaseOrder = txtPurchaseOrder.Text
                ' addproject returns the stored project, or Nothing when the insert fails.
                Dim prjmgr As LansaVex.project = prjmanager.addproject()
                If prjmgr Is Nothing Then
                    lblResults.Text = "Save Unsuccessful"
                    Worker.Start()
                Else

                    lblResults.Text = "Save Successful"
                    Worker.Start()
                    ' The job number is kept before cleaner() blanks it, and the reload runs after.
                    Dim savedJobNo As String = txtjobNumber.Text
                    Call cleaner()
                    fill_Listview3(savedJobNo)
                    ' Exactly one row means the reload put the new project into the editor, so the
                    ' buttons offer Edit and Cancel; any other count leaves the Add/Exit pair.
                    If lvResults.Items.Count = 1 Then

                        btnAdd.Text = "&Edit"
                        btnAdd.ImageIndex = 6
                        btnExit.Text = "&Cancel"
                        btnExit.ImageIndex = 3

                    Else
                        btnAdd.Text = "&Add"
                        btnAdd.ImageIndex = 0
                        btnExit.Text = "E&xit"
                        btnExit.ImageIndex = 8
                    End If
                    pnlMain.Enabled = False
                    ' Assigned after the reload, so prjID ends up holding the id returned by
                    ' addproject whatever the reload or cleaner left there.
                    prjID = prjmgr.projectid
                    pnlSearch.Enabled = True
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
                End If
            Catch ex As Exception
                lblResults.Text = "Save Unsuccessful"
                Worker.Start()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Writes the editor's values over the project whose id is in prjID.
    ''' </summary>
    Private Sub updateInfo()
        Call ErrorMessages()
        ' Update also needs a customer. Product and order type are cast straight from
        ' SelectedItem, so a missing selection throws, and the Catch leaves the form unchanged
        ' and reports the update as unsuccessful.
        If txtjobNumber.Text = "" Or txtprojectTitle.Text = "" Or cboCustomer.Text = "" Then
            lblResults.Text = "project Value(s) Required"
            Worker.Start()
        Else
            Try
                Dim prjmanager As New LansaVex.project
                Dim products As New LansaVex.productold(CType(cboProduct.SelectedItem, LansaVex.productold).productid)
                Dim orders As New LansaVex.orderType(CType(cboOrderType.SelectedItem, LansaVex.orderType).orderTypeid)
                Dim custmgr As New LansaVex.client(CType(cboCustomer.SelectedItem, LansaVex.client).clientid)
                prjmanager.projectid = prjID
                prjmanager.projectTitle = txtprojectTitle.Text
                prjmanager.projectDescription = txtDescription.Text
                prjmanager.jobNumber = txtjobNumber.Text
                prjmanager.myProduct = products
                prjmanager.myorderType = orders
                prjmanager.projectStartDate = dtpStartDate.Value.Date
                prjmanager.projectEndDate = dtpendDate.Value.Date
                prjmanager.customer = custmgr
                prjmanager.projectStatus = cboStatus.Text
                prjmanager.user = auser
                prjmanager.priority = cboPriority.Text
                prjmanager.PurchaseOrder = txtPurchaseOrder.Text
                ' editproject returns True when the update is stored.
                If prjmanager.editproject Then
                    lblResults.Text = "Update Successful"
                    ' The list is refreshed first. cleaner then blanks job number, title, duration
                    ' and progress and resets prjID to 0, so a further edit starts by picking a
                    ' row again.
                    Call fill_Listview3(txtjobNumber.Text)
                    Call cleaner()
                Else
                    lblResults.Text = "Update Unsuccessful"
                    ' Leaving here skips the lines below, so the editor stays open in Update mode
                    ' and the timer is not started for this message.
                    Exit Sub
                End If
                lvResults.Enabled = True
                pnlSearch.Enabled = True
                Worker.Start()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                btnDelete.Enabled = False

            Catch ex As Exception
                lblResults.Text = "Update Unsuccessful"
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Deletes the project whose id is in prjID, after btnDelete_Click has asked for confirmation.
    ''' deleteproject returns 0 on failure; any other value counts as success, after which the
    ''' editor is reset and the list emptied. An exception ends the method without a message or any
    ''' change to the form.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim projmgr As New LansaVex.project
            projmgr.projectid = prjID
            If projmgr.deleteproject = 0 Then
                lblResults.Text = "Delete Unsuccessful"
                Worker.Start()
            Else
                lblResults.Text = "Delete Successful"
                lvResults.Enabled = True
                pnlSearch.Enabled = True
                Worker.Start()
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Items.Clear()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Lists projects whose due, start or entry date lies between the two dates, choosing the query
    ''' by whichever radio button is checked.
    ''' </summary>
    Private Sub fill_ListByDate(ByVal mdate1 As DateTime, mdate2 As DateTime)
        Dim i As Integer = 0
        Dim prjMgrs As ArrayList


        Dim objprjMgr As New LansaVex.project
        Dim aObj As LansaVex.project
        lvResults.Items.Clear()
        Try


            ' If none of the three radio buttons is checked, prjMgrs stays Nothing and the loop
            ' throws. The Catch then leaves the list empty and writes no count.
            If rbDueDate.Checked Then
                prjMgrs = objprjMgr.selectprojectbyDueDate(mdate1, mdate2)
            ElseIf rbStartDate.Checked Then
                prjMgrs = objprjMgr.selectprojectbyStartdate(mdate1, mdate2)
            ElseIf rbEntryDate.Checked Then
                prjMgrs = objprjMgr.selectprojectbyEntryDateResource(mdate1, mdate2)
            End If

            For Each aObj In prjMgrs
                Dim lvItem As ListViewItem
                ' Each row uses a fixed layout that the row loaders read back by index: 0 title, 1
                ' job number, 2 customer as "name [ number ]", 3 status, 4 start, 5 end, 6
                ' priority, 7 description, 8 order type, 9 product, 10 project id, 11 and 12 order
                ' type and product again, 13 progress. Rows built here stop at index 13.
                lvItem = New ListViewItem(aObj.projectTitle.ToString())
                With lvItem.SubItems
                    .Add(aObj.jobNumber)
                    .Add(aObj.customer.name + " [ " + aObj.customer.clientnumber + " ]")
                    .Add(aObj.projectStatus)
                    ' Dates are added as text through VB's current-culture conversion and parsed
                    ' back with CDate in the same culture when a row is loaded.
                    .Add(aObj.projectStartDate)
                    .Add(aObj.projectEndDate)
                    .Add(aObj.priority)
                    .Add(aObj.projectDescription)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.projectid)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.ProjectProgress)
                End With
                ' Each row keeps its project in its Tag; the form's own Tag ends up holding the
                ' last project of the loop.
                lvItem.Tag = aObj

                Me.Tag = aObj
                lvResults.Items.Add(lvItem)
                i = i + 1
            Next
            ' One row gives "1 Record Found"; any other count, 0 included, gives text such as "0
            ' Records Found".
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If
            Worker.Start()

            ' A single hit is copied straight into the editor and the button switches to Edit;
            ' zero or several rows clear the editor and the button offers Add.
            If Me.lvResults.Items.Count = 1 Then
                Dim itech As ListViewItem
                itech = Me.lvResults.Items(0)
                Me.txtprojectTitle.Text = itech.Text
                prjTitle = itech.Text
                Me.txtjobNumber.Text = itech.SubItems(1).Text
                Me.cboCustomer.Text = itech.SubItems(2).Text
                Me.cboStatus.Text = itech.SubItems(3).Text
                Me.dtpStartDate.Value = CDate(itech.SubItems(4).Text)
                Me.txtDescription.Text = itech.SubItems(7).Text
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                ' The end date set here is replaced once the duration below is written, because
                ' txtDuration's TextChanged handler recomputes it from the start date.
                Me.dtpendDate.Value = CDate(itech.SubItems(5).Text)
                ' Days is the whole-day part of end minus start: a span of 2 days 19 hours gives
                ' 2.
                Me.txtDuration.Text = CDate(itech.SubItems(5).Text).Subtract(CDate(itech.SubItems(4).Text)).Days
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.cboPriority.Text = itech.SubItems(6).Text
                ' Column 10 holds the project id as text; CInt turns it back into the key used by
                ' update and delete.
                prjID = CInt(itech.SubItems(10).Text)
                txtProgress.Text = itech.SubItems(13).Text
                itech = Nothing
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                Call cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Job-number search that builds rows up to the progress column, in the same layout as
    ''' fill_ListByDate.
    ''' </summary>
    Private Sub fill_ListByStartDate(ByVal no As String)
        Dim i As Integer = 0
        Dim prjMgrs As ArrayList


        Dim objprjMgr As New LansaVex.project
        Dim aObj As LansaVex.project
        lvResults.Items.Clear()
        Try
            ' selectprojectbyJobNumber returns an ArrayList of projects for this job number.
            prjMgrs = objprjMgr.selectprojectbyJobNumber(no)

            For Each aObj In prjMgrs
                Dim lvItem As ListViewItem
                lvItem = New ListViewItem(aObj.projectTitle.ToString())
                With lvItem.SubItems
                    .Add(aObj.jobNumber)
                    .Add(aObj.customer.name + " [ " + aObj.customer.clientnumber + " ]")
                    .Add(aObj.projectStatus)
                    .Add(aObj.projectStartDate)
                    .Add(aObj.projectEndDate)
                    .Add(aObj.priority)
                    .Add(aObj.projectDescription)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.projectid)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.ProjectProgress)

                End With
                lvItem.Tag = aObj
                Me.Tag = aObj
                lvResults.Items.Add(lvItem)
                i = i + 1
            Next
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If
            Worker.Start()

            If lvResults.Items.Count = 1 Then
                Dim itech As ListViewItem
                itech = Me.lvResults.Items(0)
                Me.txtprojectTitle.Text = itech.Text
                prjTitle = itech.Text
                Me.txtjobNumber.Text = itech.SubItems(1).Text
                Me.cboCustomer.Text = itech.SubItems(2).Text
                Me.cboStatus.Text = itech.SubItems(3).Text
                Me.dtpStartDate.Value = CDate(itech.SubItems(4).Text)
                Me.txtDescription.Text = itech.SubItems(7).Text
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.dtpendDate.Value = CDate(itech.SubItems(5).Text)
                Me.txtDuration.Text = CDate(itech.SubItems(5).Text).Subtract(CDate(itech.SubItems(4).Text)).Days
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.cboPriority.Text = itech.SubItems(6).Text
                prjID = CInt(itech.SubItems(10).Text)
                txtProgress.Text = itech.SubItems(13).Text
                itech = Nothing
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                Call cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Searches by the customer picked in cboSearchCustomers when that combo shows text, otherwise
    ''' by the job number typed in txtSearchJobNo.
    ''' </summary>
    Private Sub fill_Listview3()
        Dim i As Integer = 0
        Dim prjMgrs As ArrayList


        Dim objprjMgr As New LansaVex.project
        Dim aObj As LansaVex.project
        lvResults.Items.Clear()
        Try
            If cboSearchCustomers.Text.Length > 0 Then
                ' clientID is set in cboSearchEmployees_SelectionChangeCommitted just before this
                ' runs. Text typed into the combo without committing a selection leaves the
                ' previous id in place.
                prjMgrs = objprjMgr.selectprojectbyClientID(clientID)
            Else
                prjMgrs = objprjMgr.selectprojectbyJobNumber(txtSearchJobNo.Text)
            End If

            For Each aObj In prjMgrs
                Dim lvItem As ListViewItem
                lvItem = New ListViewItem(aObj.projectTitle.ToString())
                With lvItem.SubItems
                    .Add(aObj.jobNumber)
                    .Add(aObj.customer.name + " [ " + aObj.customer.clientnumber + " ]")
                    .Add(aObj.projectStatus)
                    .Add(aObj.projectStartDate)
                    .Add(aObj.projectEndDate)
                    .Add(aObj.priority)
                    .Add(aObj.projectDescription)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.projectid)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.ProjectProgress)
                    ' Column 14, the purchase order, is added only by the two fill_Listview3
                    ' methods.
                    .Add(aObj.PurchaseOrder)
                End With
                lvItem.Tag = aObj
                Me.Tag = aObj
                lvResults.Items.Add(lvItem)
                i = i + 1
            Next
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If
            Worker.Start()

            If Me.lvResults.Items.Count = 1 Then
                Dim itech As ListViewItem
                itech = Me.lvResults.Items(0)
                Me.txtprojectTitle.Text = itech.Text
                prjTitle = itech.Text
                Me.txtjobNumber.Text = itech.SubItems(1).Text
                Me.cboCustomer.Text = itech.SubItems(2).Text
                Me.cboStatus.Text = itech.SubItems(3).Text
                Me.dtpStartDate.Value = CDate(itech.SubItems(4).Text)
                Me.txtDescription.Text = itech.SubItems(7).Text
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.dtpendDate.Value = CDate(itech.SubItems(5).Text)
                Me.txtDuration.Text = CDate(itech.SubItems(5).Text).Subtract(CDate(itech.SubItems(4).Text)).Days
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.cboPriority.Text = itech.SubItems(6).Text
                prjID = CInt(itech.SubItems(10).Text)
                txtProgress.Text = itech.SubItems(13).Text
                txtPurchaseOrder.Text = itech.SubItems(14).Text
                itech = Nothing
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                Call cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Job-number search used by the constructor, the search button and saveInfo. It uses the same
    ''' row layout as fill_Listview3, including column 14.
    ''' </summary>
    Private Sub fill_Listview3(ByVal no As String)
        Dim i As Integer = 0
        Dim prjMgrs As ArrayList


        Dim objprjMgr As New LansaVex.project
        Dim aObj As LansaVex.project
        lvResults.Items.Clear()
        Try
            prjMgrs = objprjMgr.selectprojectbyJobNumber(no)

            For Each aObj In prjMgrs
                Dim lvItem As ListViewItem
                lvItem = New ListViewItem(aObj.projectTitle.ToString())
                With lvItem.SubItems
                    .Add(aObj.jobNumber)
                    .Add(aObj.customer.name + " [ " + aObj.customer.clientnumber + " ]")
                    .Add(aObj.projectStatus)
                    .Add(aObj.projectStartDate)
                    .Add(aObj.projectEndDate)
                    .Add(aObj.priority)
                    .Add(aObj.projectDescription)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.projectid)
                    .Add(aObj.myorderType.orderType)
                    .Add(aObj.myProduct.name)
                    .Add(aObj.ProjectProgress)
                    .Add(aObj.PurchaseOrder)
                End With
                lvItem.Tag = aObj
                Me.Tag = aObj
                lvResults.Items.Add(lvItem)
                i = i + 1
            Next
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If
            Worker.Start()

            If Me.lvResults.Items.Count = 1 Then
                Dim itech As ListViewItem
                itech = Me.lvResults.Items(0)
                Me.txtprojectTitle.Text = itech.Text
                prjTitle = itech.Text
                Me.txtjobNumber.Text = itech.SubItems(1).Text
                Me.cboCustomer.Text = itech.SubItems(2).Text
                Me.cboStatus.Text = itech.SubItems(3).Text
                Me.dtpStartDate.Value = CDate(itech.SubItems(4).Text)
                Me.txtDescription.Text = itech.SubItems(7).Text
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.dtpendDate.Value = CDate(itech.SubItems(5).Text)
                Me.txtDuration.Text = CDate(itech.SubItems(5).Text).Subtract(CDate(itech.SubItems(4).Text)).Days
                Me.cboOrderType.Text = itech.SubItems(8).Text
                Me.cboProduct.Text = itech.SubItems(9).Text
                Me.cboPriority.Text = itech.SubItems(6).Text
                prjID = CInt(itech.SubItems(10).Text)
                txtProgress.Text = itech.SubItems(13).Text
                txtPurchaseOrder.Text = itech.SubItems(14).Text
                itech = Nothing
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                Call cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the editor for a new entry. It blanks duration, end date, job number, title and
    ''' progress, sets prjID to 0 and reloads the product, customer and order-type lists.
    ''' Description, status, priority, purchase order and start date keep their values.
    ''' </summary>
    Private Sub cleaner()
        ' Blanking the duration makes its TextChanged handler fail on CInt of empty text; that
        ' handler's Catch absorbs the error, so the end date is not moved by it.
        txtDuration.Text = ""
        dtpendDate.Text = ""
        prjID = 0
        txtjobNumber.Text = ""
        txtprojectTitle.Text = ""
        txtProgress.Text = ""
        Call loadcombos()

    End Sub

    ''' <summary>
    ''' Blanks each direct child of pnlMain whose exact runtime type is the combo box type. Nested
    ''' controls, subclasses of that type and text boxes are not touched.
    ''' </summary>
    Private Sub clear()

        Dim myctrl As Control
        Dim ctrltext As New TextBox
        Dim ctrlcombo As New Stimulsoft.Controls.StiComboBox
        For Each myctrl In pnlMain.Controls
            If myctrl.GetType Is ctrlcombo.GetType Then
                myctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' The button's caption is the form's mode. Add opens a blank editor and becomes Save; Edit
    ''' opens the loaded project and becomes Update; Save and Update run saveInfo and updateInfo.
    ''' Captions must match these strings exactly, ampersand included.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text

            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnAdd.ImageIndex = 5
                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
                lvResults.Enabled = False
                pnlSearch.Enabled = False
                dtpendDate.ResetText()
                dtpStartDate.ResetText()
                btnDelete.Enabled = False
                Try
                    Dim prjmanager As New LansaVex.project
                    ' selectJobNumber supplies the job number proposed for the new project; if it
                    ' throws, the field stays as it was.
                    txtjobNumber.Text = prjmanager.selectJobNumber()
                Catch ex As Exception
                End Try

            Case "&Edit"
                Try
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    btnAdd.ImageIndex = 6
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                    lvResults.Enabled = False
                    pnlSearch.Enabled = False
                Catch ex As Exception
                End Try
            Case "&Update"
                Try
                    updateInfo()
                Catch ex As Exception
                End Try
            Case "&Save"
                saveInfo()

        End Select
    End Sub

    ''' <summary>
    ''' Worker is started after each status message. Its first tick clears the three message labels
    ''' and stops the timer, so the next message needs another Start.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblMessage.Text = ""
        lblResults.Text = ""
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' E&xit closes the form. Any other caption, such as Cancel, discards the edit and returns
        ' to browse mode with the list and search panel enabled.
        Select Case btnExit.Text
            Case "E&xit" : Close()
            Case Else
                cleaner()
                ClearErrorMessages()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnAdd.Enabled = True
                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                lvResults.Enabled = True
                btnDelete.Enabled = False
                pnlSearch.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Copies the selected row back into the editor by column index and puts the buttons into
    ''' Edit/Cancel mode. With nothing selected, SelectedItems(0) throws and the Catch leaves the
    ''' form unchanged.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click

        Try
            Dim itech As ListViewItem
            itech = Me.lvResults.SelectedItems(0)
            Me.txtprojectTitle.Text = itech.Text
            prjTitle = itech.Text
            Me.txtjobNumber.Text = itech.SubItems(1).Text
            Me.cboCustomer.Text = itech.SubItems(2).Text
            Me.cboStatus.Text = itech.SubItems(3).Text
            Me.dtpStartDate.Value = CDate(itech.SubItems(4).Text)
            Me.txtDescription.Text = itech.SubItems(7).Text
            Me.cboOrderType.Text = itech.SubItems(8).Text
            Me.cboProduct.Text = itech.SubItems(9).Text
            Me.dtpendDate.Value = CDate(itech.SubItems(5).Text)
            Me.txtDuration.Text = CDate(itech.SubItems(5).Text).Subtract(CDate(itech.SubItems(4).Text)).Days
            Me.cboOrderType.Text = itech.SubItems(8).Text
            Me.cboProduct.Text = itech.SubItems(9).Text
            Me.cboPriority.Text = itech.SubItems(6).Text
            prjID = CInt(itech.SubItems(10).Text)
            txtProgress.Text = itech.SubItems(13).Text
            txtPurchaseOrder.Text = itech.SubItems(14).Text
            itech = Nothing
            ' Delete is offered only to the Admin, Super User and Boss groups; for other groups
            ' the button keeps its previous state.
            If UserGroup = "Admin" Or UserGroup = "Super User" Or UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' deleteInfo runs only on Yes, and the timer started after it later clears the message it
        ' wrote.
        Dim ans As MsgBoxResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        If ans = MsgBoxResult.Yes Then
            Call deleteInfo()
            Call Worker.Start()
        End If

    End Sub

    ''' <summary>
    ''' Switches straight to Update mode, relying on the Click that precedes the double click to
    ''' have loaded the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick

        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8
            lvResults.Enabled = False
            pnlSearch.Enabled = False
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every activation, including the return from a modal dialog. The combo named by the
    ''' module-level transType is reloaded and set to nameTrans; any other transType value changes
    ''' nothing.
    ''' </summary>
    Private Sub UIProject_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim objstigen As New loadsticombos
        Try
            If transType = "Order" Then
                Call objstigen.loadordertypes(Me.cboOrderType)
                Me.cboOrderType.Text = nameTrans
            ElseIf transType = "Product" Then
                Call objstigen.loadproducts(Me.cboProduct)
                Me.cboProduct.Text = nameTrans
            ElseIf transType = "Customer" Then
                Call objstigen.loadclients(Me.cboCustomer)
                Me.cboCustomer.Text = nameTrans
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UIProject_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged

    End Sub

    ''' <summary>
    ''' Load handler; it fills the lookup combos before the defaults below are applied.
    ''' </summary>
    Private Sub AddprojectOcean_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objstigen As New loadsticombos
        Try
            Call loadcombos()
            ' These defaults must match the designer items exactly, since both combos are
            ' DropDownList.
            ' A project already loaded by the constructor keeps its own values.
            If prjID = 0 Then
                cboPriority.Text = "Medium"
                cboStatus.Text = "Open"
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub authorize()

        If ModMain.UserGroup = "Accounting" Then

        End If
    End Sub

    ''' <summary>
    ''' Fills product, both customer combos (editor and search) and order type. An exception stops
    ''' the remaining loads and is absorbed.
    ''' </summary>
    Private Sub loadcombos()

        Dim objstigen As New loadsticombos
        Try
            Call objstigen.loadproducts(Me.cboProduct)
            Call objstigen.loadclients(Me.cboCustomer)
            Call objstigen.loadclients(Me.cboSearchCustomers)
            Call objstigen.loadordertypes(Me.cboOrderType)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the end-date calendar closes and compares the full picker values, time of day
    ''' included.
    ''' </summary>
    Private Sub dtpETA_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpendDate.CloseUp
        ' An end date before the start date is rejected with a message, and focus goes back to the
        ' end picker; txtDuration then keeps its old value.
        If dtpendDate.Value < dtpStartDate.Value Then
            lblResults.Text = "Expected Time of Completion cannot come before Start Date"
            Worker.Start()
            dtpendDate.Focus()

        Else

            ' Picker values include the time of day, so only the date parts are compared. A start
            ' of 1 Mar 14:00 and an end of 4 Mar 09:00 give 3. Writing the duration then sets the
            ' end date to the start date's midnight plus 3 days.
            txtDuration.Text = dtpendDate.Value.Date.Subtract(dtpStartDate.Value.Date).Days
        End If
    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        ' Routes the menu item through btnAdd so it follows the same caption-driven mode.
        btnAdd.PerformClick()

    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection without raising Click, so the newly selected row is loaded
        ' through the Click handler; KeyUp fires after the move.
        If e.KeyCode = Windows.Forms.Keys.Up Or e.KeyCode = Windows.Forms.Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub btnForwarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the agent form modally.
        AddAgent.ShowDialog()
    End Sub

    Private Sub cboLoadingForwarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objstigen As New loadsticombos()
        objstigen.loadagents(Me.cboCustomer)
    End Sub

    ''' <summary>
    ''' Marks empty required fields with ErrorProvider icons and clears the marks on filled ones. An
    ''' end date on today's date is also flagged. Nothing here blocks saving.
    ''' </summary>
    Private Sub ErrorMessages()
        If txtprojectTitle.Text = "" Then
            ErrorProvider1.SetError(Me.txtprojectTitle, "Cannot leave project title blank")
        Else
            ErrorProvider1.SetError(Me.txtprojectTitle, "")
        End If

        If txtjobNumber.Text = "" Then
            ErrorProvider1.SetError(Me.txtjobNumber, "Cannot leave blank")
        Else
            ErrorProvider1.SetError(Me.txtjobNumber, "")
        End If

        If dtpendDate.Value.Date = Now.Date Then
            ErrorProvider1.SetError(Me.dtpendDate, "Please Check ETA")
        Else
            ErrorProvider1.SetError(Me.dtpendDate, "")
        End If

        If cboPriority.Text = "" Then
            ErrorProvider1.SetError(Me.cboPriority, "Please select priority")
        Else
            ErrorProvider1.SetError(Me.cboPriority, "")
        End If

        If cboCustomer.Text = "" Then
            ErrorProvider1.SetError(Me.cboCustomer, "Please select customer")
        Else
            ErrorProvider1.SetError(Me.cboCustomer, "")
        End If

    End Sub

    ''' <summary>
    ''' Clears the five marks that ErrorMessages can set; the Cancel path calls it.
    ''' </summary>
    Private Sub ClearErrorMessages()
        ErrorProvider1.SetError(Me.txtjobNumber, "")
        ErrorProvider1.SetError(Me.dtpendDate, "")
        ErrorProvider1.SetError(Me.cboPriority, "")
        ErrorProvider1.SetError(Me.cboCustomer, "")
        ErrorProvider1.SetError(Me.txtprojectTitle, "")

    End Sub

    ''' <summary>
    ''' Runs on both Click and GotFocus, so the list reloads each time the priority combo is
    ''' entered. The id comes from the shipping line selected in cboStatus. A failed cast or load is
    ''' absorbed and leaves the list unchanged.
    ''' </summary>
    Private Sub cboVessel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPriority.Click, cboPriority.GotFocus
        Dim objstigen As New loadsticombos
        Try
            Call objstigen.loadvessels(Me.cboPriority, CType(Me.cboStatus.SelectedItem, LansaVex.shippingline).shippinglineid)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchJobNo.KeyUp
        ' Enter in the job-number box runs the same search as the button.
        If e.KeyCode = Keys.Enter Then
            Call btnSearch1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs the date search over the from/to picker dates, with times dropped. fill_ListByDate
    ''' absorbs its own errors, so the status bar returns to Ready either way.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."
            fill_ListByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
            MainForm1.tsFormStatus.Text = "Ready"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Presets that set the from/to pickers and rerun the date search. Each branch matches the
    ''' combo text exactly, and unmatched text does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim firstdate As Date
                Dim month, days As Integer
                Dim lastday As Date
                days = 1
                ' DaysInMonth gives the last day of the month, for example 29 for February in a
                ' leap year and 28 otherwise.
                month = Date.DaysInMonth(Now.Year, Now.Month)
                firstdate = New Date(Now.Year, Now.Month, 1)
                lastday = New Date(Now.Year, Now.Month, month)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim firstdate As Date
                Dim month, days As Integer
                Dim lastday As Date
                days = 1
                month = Date.DaysInMonth(Now.Year, Now.Month)
                firstdate = New Date(Now.Year, Now.Month, 1)
                lastday = Date.Today
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, not one day, so dDate is the last tick of the previous
                ' day. btnRefresh passes .Date, so the search still covers that whole previous
                ' day.
                Dim yesterday As New TimeSpan(1)
                Dim dDate As Date = Now.Date.Subtract(yesterday)
                dtpFrom.Value = dDate
                dtpTo.Value = dDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim firstdate As Date
                Dim nmonth, days As Integer
                Dim thisYear As Integer
                Dim lastday As Date
                days = 1
                ' In January the month becomes 0 and wraps to December of the previous year,
                ' giving 1 Dec to 31 Dec.
                nmonth = Now.Month - 1
                If nmonth = 0 Then
                    nmonth = 12
                    thisYear = Now.Year - 1
                Else
                    thisYear = Now.Year
                End If
                firstdate = New Date(thisYear, nmonth, 1)
                days = Date.DaysInMonth(thisYear, nmonth)
                lastday = New Date(thisYear, nmonth, days)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Next month" Then
                Dim firstdate As Date
                Dim nmonth, days As Integer
                Dim thisYear As Integer
                Dim lastday As Date
                days = 1
                nmonth = Now.Month() + 1
                ' In December, 13 wraps to 1 of the next year, giving 1 Jan to 31 Jan.
                If nmonth > 12 Then
                    nmonth = nmonth - 12
                    thisYear = Now.Year() + 1
                Else
                    thisYear = Now.Year
                End If

                firstdate = New Date(thisYear, nmonth, 1)
                days = Date.DaysInMonth(thisYear, nmonth)
                lastday = New Date(thisYear, nmonth, days)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Next two months" Then
                Dim firstdate As Date
                Dim nmonth, days As Integer
                Dim thisYear As Integer
                Dim lastday As Date
                days = 1
                ' The range starts on the first of next month and ends on the last day of the
                ' month two ahead. In November it runs from 1 Dec to 31 Jan of the next year. In
                ' December, 14 wraps to 2, giving 1 Jan to the end of February.
                nmonth = Now.Month() + 2
                If nmonth > 12 Then
                    nmonth = nmonth - 12
                    thisYear = Now.Year() + 1
                Else
                    thisYear = Now.Year
                End If
                firstdate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                days = Date.DaysInMonth(thisYear, nmonth)
                lastday = New Date(thisYear, nmonth, days)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim firstdate As Date
                Dim lastday As Date
                firstdate = New Date(Now.Year, 1, 1)
                lastday = New Date(Now.Year, 12, 31)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstdate As Date
                Dim lastday As Date
                firstdate = New Date(Now.Year - 1, 1, 1)
                lastday = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim firstdate As Date
                Dim lastday As Date
                firstdate = New Date(Now.Year, 1, 1)
                lastday = Date.Today
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstdate As Date
                Dim lastday As Date
                firstdate = New Date(Now.Year - 1, 1, 1)
                ' Runs from 1 January last year to today's date one year earlier; AddYears turns
                ' 29 February into 28 February.
                lastday = Date.Today.AddYears(-1)
                dtpFrom.Value = firstdate
                dtpTo.Value = lastday
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnSearch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch1.Click
        ' Lists projects for the typed job number and loads a single hit into the editor.
        Call fill_Listview3(txtSearchJobNo.Text)
    End Sub

    ''' <summary>
    ''' Keeps From no later than To by moving To up to From when the calendar closes; the comparison
    ''' includes the time of day. Assigning Value in code does not raise CloseUp, so the presets
    ''' bypass this rule.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The mirror rule: a To earlier than From pulls From back to To.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnAddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProduct.Click
        ' Opens the product form modally; cboProduct reloads its list the next time it is clicked.
        Dim addProduct As New UIAddProducts(True)
        addProduct.ShowDialog()
    End Sub

    Private Sub btnAddOrderType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddOrderType.Click
        Dim orderTypeForm As New AddOrderType(True)
        orderTypeForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reloads the order types on each click, so entries added through the order type form appear.
    ''' </summary>
    Private Sub cboOrderType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOrderType.Click
        Dim objstigen As New loadsticombos
        Call objstigen.loadordertypes(Me.cboOrderType)
    End Sub

    Private Sub cboProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProduct.Click
        Dim objstigen As New loadsticombos
        Call objstigen.loadproducts(Me.cboProduct)
    End Sub

    ''' <summary>
    ''' After the customer form closes, the editor's customer list is reloaded through
    ''' loadAllclients rather than the loadclients call that loadcombos uses.
    ''' </summary>
    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        Dim clientsForm As New AddClients()
        clientsForm.ShowDialog()

        Dim objstigen As New loadsticombos
        Call objstigen.loadAllclients(Me.cboCustomer)
    End Sub

    ''' <summary>
    ''' Sets the end date to the start date's midnight plus the typed number of days: a start on the
    ''' 1st and "5" give the 6th at 00:00. Text that CInt cannot read, blank included, throws and
    ''' leaves the end date as it was. A negative number puts the end before the start.
    ''' </summary>
    Private Sub txtDuration_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDuration.TextChanged
        Try
            dtpendDate.Value = DateAdd(DateInterval.Day, CInt(txtDuration.Text), dtpStartDate.Value.Date())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboSearchEmployees_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchCustomers.SelectionChangeCommitted
        Try
            ' The id is stored before searching because fill_Listview3 reads it from the field; a
            ' selection that is not a client throws and skips the search.
            clientID = CType(cboSearchCustomers.SelectedItem, LansaVex.client).clientid
            Call fill_Listview3()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboCustomer_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCustomer.SelectedIndexChanged

    End Sub
End Class
