' A form for maintaining order types: it lists them, adds new ones, renames them and deletes them
' through orderType objects. The caption of btnAdd acts as the mode: "&Add" and "&Edit" only
' unlock the entry panel, and "&Save" and "&Update" write to storage. Clicking a list row copies
' its name into the text box and its id into lblId, and updateInfo and deleteInfo read those
' values. After each action the list is rebuilt, and the worker timer blanks the status labels on
' its next tick.
Imports LansaVex

Public Class AddOrderType
    ''' <summary>
    ''' Set only by the Boolean constructor. When it is set, a successful save closes the form.
    ''' </summary>
    Dim closeForm As Boolean = False
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Passing True sets transType to "Order" and arms closeForm, so the form shuts after one
    ''' successful save.
    ''' </summary>
    Public Sub New(ByVal pr As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If pr = True Then
            transType = "Order"
            closeForm = True
        End If
    End Sub
    ''' <summary>
    ''' Blank or whitespace-only text stops here, before anything is stored.
    ''' </summary>
    Private Sub saveInfo()
        If txtorderType.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtorderType, "Please enter car make")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtorderType, "")
        Dim ordType As New orderType(0, "")
        ' The name is stored upper-cased, so "express" is saved as "EXPRESS". nameTrans receives
        ' the same upper-cased value.
        ordType.orderType = txtorderType.Text.ToUpper
        If ordType.addorderType = True Then
            nameTrans = txtorderType.Text.ToUpper
            lblSaveResults.Text = "Save Successful"
            If closeForm Then
                Me.Close()
            End If
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If
        ' This runs on both success and failure, so the result message disappears on the worker's
        ' next tick. The form then returns to browse mode.
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        lvResults.Enabled = True
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"

    End Sub
    ''' <summary>
    ''' Rebuilds the list from selectorderType. Each item shows the name with image index 173 and
    ''' keeps the id in subitem 1, which lvResults_Click reads back.
    ''' </summary>
    Private Sub select_ordertype()
        Dim i As Integer = 0
        Dim searchers As New ArrayList
        Dim bid As New orderType(0, "")
        lvResults.Items.Clear()
        searchers = bid.selectorderType
        For Each searcher As orderType In searchers
            Dim listitem As New ListViewItem(searcher.orderType.ToString, 173)
            listitem.SubItems.Add((searcher.orderTypeid.ToString()))
            lvResults.Items.Add(listitem)
            i += 1
        Next
        ' i counts the rows added. A count of 1 gives "1 Record Found", and 0 gives "0 Records
        ' Found".
        If i = 1 Then
            lblResults.Text = 1 & (" Record Found")
        Else
            lblResults.Text = i & (" Records Found")
        End If
        worker.Start()
    End Sub
    Private Sub updateInfo()
        If txtorderType.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtorderType, "Please enter car make")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtorderType, "")
        Dim user As New orderType(0, "")

        ' lblId holds the id that lvResults_Click copied from the selected row.
        user.orderTypeid = lblId.Text
        user.orderType = txtorderType.Text

        If user.editorderType = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub deleteInfo()
        Dim usera As New orderType(0, "")
        usera.orderTypeid = lblId.Text
        ' Only a return value of 1 shows a message. Any other result leaves lblSaveResults
        ' unchanged.
        Dim success As Integer = usera.deleteorderType
        If success = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining order types stay listed.
        select_ordertype()

    End Sub
    Private Sub cleaner()

        txtorderType.Text = ""
    End Sub
    ''' <summary>
    ''' "&amp;Add" and "&amp;Edit" only unlock the panel and lock the list; "&amp;Update" and
    ''' "&amp;Save" write to storage. Every branch ends with a list refresh.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtorderType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtorderType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        select_ordertype()
    End Sub

    ''' <summary>
    ''' The timer stops itself after clearing both labels, so each worker.Start produces exactly one
    ''' clear.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' The same button reads "E&amp;xit" in browse mode and "&amp;Cancel" while editing. Cancel
    ''' discards the typed text and restores browse mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' With no selection, SelectedItems(0) throws, for example on a click in empty space.
            ' The empty Catch then leaves the form as it was.
            Dim lvwitems As ListViewItem = lvResults.SelectedItems(0)
            txtorderType.Text = lvwitems.Text
            lblId.Text = lvwitems.SubItems(1).Text
            lvwitems = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + vbYesNo, "Deletion Confirmation") = vbYes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Goes straight to Update mode, using the name and id that the preceding Click loaded.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtorderType.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    Private Sub UIordertype_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The form opens in Save mode with the panel already enabled, so a new type can be
            ' typed at once.
            btnAdd.Text = "&Save"
            pnlMain.Enabled = True
            txtorderType.Focus()

            select_ordertype()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' Routing the key through btnDelete keeps the confirmation prompt in front of every
            ' delete.
            btnDelete.PerformClick()
        End If

        ' KeyUp fires after the selection has moved, so re-running the click handler loads the
        ' newly highlighted row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_ordertype()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
End Class
