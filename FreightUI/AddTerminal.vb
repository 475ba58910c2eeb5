' Keeps the terminal table, where each terminal belongs to a port chosen from cboPort. Load fills
' cboPort with port objects through loadPorts, then lists terminals for the port name passed in.
' selectPort matches a name to one of those objects, so cleaner and a list click can set the
' combo. btnAdd_Click reads the btnAdd caption to unlock the fields, save or update. Each save or
' update refills the list with the terminal's port name before reset returns to browse mode. The
' worker timer clears the status labels after each result.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes the terminals of ports; the search finds terminals by port name or
''' country. Terminal name and port are required; a new terminal gets the port the calling form
''' passes. A saved name is left in NewBillofLading.
''' </summary>
Public Class AddTerminal
    ''' <summary>
    ''' Port name from the calling form. The first search uses it, and cleaner preselects it for
    ''' each new terminal.
    ''' </summary>
    Private portName As String = ""
    ''' <summary>
    ''' pport is the name of the port the calling form has chosen; its terminals are listed first.
    ''' </summary>
    Public Sub New(ByVal pport As String)
        InitializeComponent()
        portName = pport
    End Sub
    Private Sub loadPorts()
        ' The combo holds the port objects themselves, so fromFields can take SelectedItem as a
        ' port. A Nothing result leaves the combo empty.
        Dim ports As ArrayList = New port(0, "", "", "", "").selectport()
        cboPort.Items.Clear()
        If ports IsNot Nothing Then
            For Each p As port In ports
                cboPort.Items.Add(p)
            Next
        End If
        ' The combo shows each port's name property rather than the object's ToString.
        cboPort.DisplayMember = "name"
        cboPort.ValueMember = "portid"
    End Sub
    Private Sub selectPort(ByVal pname As String)
        For Each p As port In cboPort.Items
            ' Names match after trimming and upper-casing both sides, so " abc " matches "ABC",
            ' and the first match wins.
            If p.name.Trim.ToUpper = pname.Trim.ToUpper Then
                cboPort.SelectedItem = p
                Exit Sub
            End If
        Next
        ' No match clears the selection, so an empty or unknown port name leaves the combo blank.
        cboPort.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the terminal name", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Return False
        End If
        ' The port check reads the combo's displayed text, which is empty when selectPort found no
        ' match.
        If cboPort.Text.Trim = "" Then
            MsgBox("Please select the port", MsgBoxStyle.Exclamation, "Value Required")
            cboPort.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As terminal
        ' SelectedItem is a port object that loadPorts added. The name and code are trimmed and
        ' upper-cased.
        Dim p As port = cboPort.SelectedItem
        Return New terminal(CInt(lblId.Text), txtname.Text.Trim.ToUpper, p, txtCode.Text.Trim.ToUpper)
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As terminal = fromFields()

            ' A failed save keeps the fields and Save mode. Success hands the terminal name to
            ' NewBillofLading and lists the terminals of the saved port, which can differ from
            ' portName.
            If (c.addterminal) Then
                lblSaveResults.Text = "Save Successful"
                NewBillofLading = c.name
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            fill_Listview(c.port.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As terminal = fromFields()
            ' Refilling by the edited terminal's port shows it beside the other terminals of that
            ' port, whether or not the update succeeded.
            If (c.editterminal) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(c.port.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim c As terminal = fromFields()
        ' deleteterminal returns a number, and zero is read as failure. Errors go to the Try in
        ' btnDelete_Click.
        If c.deleteterminal = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            ' Blank values are sent as a single space, and a Nothing result becomes an empty list.
            Dim tlist As ArrayList = New terminal().searchterminal(IIf(value.Trim = "", " ", value))
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As terminal In tlist
                Dim lv1 As New ListViewItem(c.name)
                lv1.SubItems.Add(c.terminalCode)
                ' Each row keeps its terminal in Tag, and lvResults_Click reads it back from
                ' there, port included.
                lv1.SubItems.Add(c.port.name)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' i counts the rows added: 1 gives "1 Record Found", while 0 or 4 give "0 Records Found"
        ' or "4 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtCode.Text = ""
        ' Reselects the calling form's port rather than clearing the combo, so a new terminal
        ' defaults to it.
        selectPort(portName)
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption, ampersand included, is the mode and must match what reset and
        ' lvResults_Click set.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Other captions mean Cancel, which drops the typed fields through reset.
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim c As terminal = lvResults.SelectedItems(0).Tag
        txtname.Text = c.name
        txtCode.Text = c.terminalCode
        ' The port is found by name among the loaded combo items. A port absent from the list
        ' loadPorts got leaves the combo blank.
        selectPort(c.port.name)
        lblId.Text = c.terminalid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' The Edit caption makes the next btnAdd click unlock the panel.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter runs the same search as the button.
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        ' Each worker.Start shows the messages for one interval; this tick clears them and stops
        ' the timer.
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub AddTerminal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Ports are loaded first because selectPort searches cboPort.Items.
        loadPorts()
        txtSearcher.Text = portName
        fill_Listview(IIf(portName = "", " ", portName))

    End Sub

End Class
